' Designer-generated half of the employee form class. It declares every control on the form, a
' DataSet, three separate groups of OLE DB connection, command and data adapter objects, and a few
' state fields that the rest of the partial class shares. The constructor builds the controls, and
' Dispose tears down the component container and then the base Form. Every control is declared
' WithEvents, so event handlers elsewhere in the class attach to these fields through Handles
' clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEmployee
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets other parts of this partial class handle control events with Handles
    ''' clauses. Assigning a new object to one of these fields moves those handlers to the new
    ''' object and detaches them from the old one.
    ''' </summary>
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each connection, command and adapter trio below is its own set of objects. A command or
    ''' adapter uses only the connection it is given, so changing one trio's connection leaves the
    ''' other two unchanged.
    ''' </summary>
    Friend WithEvents v11DataSet As System.Data.DataSet
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents myConnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents myCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents myDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents _Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents _Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents _DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' DataGrid is the older Windows Forms grid control rather than DataGridView, so binding and
    ''' column layout go through DataSource, DataMember and table styles.
    ''' </summary>
    Friend WithEvents dgviewer As System.Windows.Forms.DataGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolTipFeeMgt As System.Windows.Forms.ToolTip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbGender As System.Windows.Forms.ComboBox
    Friend WithEvents txtBasicSalary As System.Windows.Forms.TextBox
    Friend WithEvents panel_DuplicateTerm As System.Windows.Forms.Panel
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmdDup As System.Windows.Forms.Button
    Friend WithEvents cmdAddCurrentFeeStructure As System.Windows.Forms.Button
    Friend WithEvents chkDuplicate As System.Windows.Forms.CheckBox
    Friend WithEvents cmdUsers As System.Windows.Forms.Button
    Friend WithEvents txtSsnitNo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtTotalAllowances As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtTotalDeductions As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents cmbAllergies As System.Windows.Forms.ComboBox
    Friend WithEvents cmdAllergiesLookup As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmbSpecialDiet As System.Windows.Forms.ComboBox
    Friend WithEvents cmdLookupSpecialDiet As System.Windows.Forms.Button
    Friend WithEvents cmbSickler As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHealthStatus As System.Windows.Forms.ComboBox
    Friend WithEvents cmdHealthStatus As System.Windows.Forms.Button
    Friend WithEvents cmdBloodGroup As System.Windows.Forms.Button
    Friend WithEvents cmbBloodGroup As System.Windows.Forms.ComboBox
    Friend WithEvents txtNetSalary As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmbEduLevel As System.Windows.Forms.ComboBox
    Friend WithEvents cmdQI As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbQInstitution As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmdMaritalStatus As System.Windows.Forms.Button
    Friend WithEvents cmbMaritalStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker's Value is never Nothing. dateDOB, dateEmp and dateLeave therefore always
    ''' report some date, even if the user never picked one.
    ''' </summary>
    Friend WithEvents dateDOB As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmdReligion As System.Windows.Forms.Button
    Friend WithEvents cmbReligion As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtPermanentAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtFatherID As System.Windows.Forms.TextBox
    Friend WithEvents txtMotherID As System.Windows.Forms.TextBox
    Friend WithEvents cmdLpPaternal As System.Windows.Forms.Button
    Friend WithEvents cmdLpMaternal As System.Windows.Forms.Button
    Friend WithEvents cmdLookupMaternal As System.Windows.Forms.Button
    Friend WithEvents cmdLookupPaternal As System.Windows.Forms.Button
    Friend WithEvents txtMaternal As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtPaternal As System.Windows.Forms.TextBox
    Friend WithEvents chkLocked As System.Windows.Forms.CheckBox
    Friend WithEvents cmdLogin As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtLogin As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmdEmpID As System.Windows.Forms.Button
    Friend WithEvents txtEmpID As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dateLeave As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dateEmp As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtHouseNo As System.Windows.Forms.TextBox
    Friend WithEvents cmdSuburb As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbSuburb As System.Windows.Forms.ComboBox
    Friend WithEvents cmdCityTown As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbCityTown As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbNationality As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cmdLookupDistrict As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents cmdLookupNationality As System.Windows.Forms.Button
    Friend WithEvents cmbRegion As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents picEmployee As System.Windows.Forms.PictureBox
    Friend WithEvents cmdInterest As System.Windows.Forms.Button
    Friend WithEvents cmbInterest As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txtResidentialAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtEmpName As System.Windows.Forms.TextBox
    Friend WithEvents sds As System.Windows.Forms.Label
    Friend WithEvents cmdEmpType As System.Windows.Forms.Button
    Friend WithEvents cmbEmpType As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' OpenFileDialog only yields the chosen path. It does not open or load the file, so showing an
    ''' image in picEmployee takes a separate load step.
    ''' </summary>
    Friend WithEvents OpenPictureDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblByUser As System.Windows.Forms.Label
    ''' <summary>
    ''' Windows Forms radio buttons exclude each other only within the same parent container. Moving
    ''' one of these three into another panel would let it be checked at the same time as the
    ''' others.
    ''' </summary>
    Friend WithEvents rdAllowance As System.Windows.Forms.RadioButton
    Friend WithEvents rdDeductible As System.Windows.Forms.RadioButton
    Friend WithEvents rdBasicSalary As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' txt_Value, txt_PrincipalValue and txt_Amount hold plain text. Any arithmetic on them needs
    ''' parsing first, and empty or non-numeric text must be handled wherever they are read.
    ''' </summary>
    Friend WithEvents cmb_Type As System.Windows.Forms.ComboBox
    Friend WithEvents txt_Value As System.Windows.Forms.TextBox
    Friend WithEvents cmb_Effect As System.Windows.Forms.ComboBox
    Friend WithEvents txt_Name As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents cmb_Principal As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txt_PrincipalValue As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txt_Amount As System.Windows.Forms.TextBox
    Friend WithEvents cmdManageSalaryStructure As System.Windows.Forms.Button
    Friend WithEvents txtNewEmpID As System.Windows.Forms.TextBox
    Friend WithEvents cmdRemove As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents lblCur As System.Windows.Forms.Label
    Friend WithEvents cmdPayRoll As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel

    ''' <summary>
    ''' LoadOption_Table starts as an empty string and LoadOption_Field as Nothing. Both are Public
    ''' so code outside the form can set them, and any code reading LoadOption_Field must allow for
    ''' it never having been assigned.
    ''' </summary>
    Public LoadOption_Table As String = ""
    Public LoadOption_Field As ComboBox

    ''' <summary>
    ''' _n_checker starts at -1 rather than the Integer default of 0. Code comparing it with zero or
    ''' with a zero-based index therefore sees a distinct starting value.
    ''' </summary>
    Private _n_checker As Integer = -1

    ''' <summary>
    ''' Both salary fields start at 0 and are Double, so sums carry binary floating-point rounding.
    ''' For example, 0.1 + 0.2 gives 0.30000000000000004, which matters when totals are compared for
    ''' exact equality or shown without formatting.
    ''' </summary>
    Private myBasicSalary As Double = 0
    Private myRemainingBasicSalary As Double = 0

    ''' <summary>
    ''' InitializeComponent must run before anything else uses the control fields, because each one
    ''' stays Nothing until that call creates it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so components.Dispose runs only when disposing is True and the
        ' container exists. When disposing is False, the call comes from finalization, where other
        ' managed objects may already be gone and must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' MyBase.Dispose runs on both paths. The base Form therefore still releases its window
        ' handle and child controls even when components is Nothing or disposing is False.
        MyBase.Dispose(disposing)
    End Sub

End Class
