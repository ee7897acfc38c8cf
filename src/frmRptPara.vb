' Declares the controls and shared fields of a designer-generated Windows Forms dialog, and
' imports the Crystal Reports engine namespace for the class. Four radio buttons sit alongside
' several panels, and each panel holds text boxes paired with lookup buttons or combo boxes. The
' class also holds two sets of OleDb connection and command objects, a data adapter, a DataSet,
' several picture boxes and a few public fields that other code can read or set. Because the class
' is Partial, every other part of it shares these fields directly.
Imports CrystalDecisions.CrystalReports.Engine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRptPara
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a method in any part of this partial class subscribe to this button's events
    ''' with a Handles clause. Assigning a new Button to the field moves those subscriptions from
    ''' the old instance to the new one.
    ''' </summary>
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' When these four radio buttons share one parent container and have AutoCheck on, checking one
    ''' clears the others, so at most one of them is checked at a time.
    ''' </summary>
    Friend WithEvents rdStudent As System.Windows.Forms.RadioButton
    Friend WithEvents rdSponsor As System.Windows.Forms.RadioButton
    Friend WithEvents rdEnrollment As System.Windows.Forms.RadioButton
    Friend WithEvents rdResults As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents panelStudent As System.Windows.Forms.Panel
    ''' <summary>
    ''' Most cmdSt_ buttons have a txtSt_ text box with the same suffix, for example cmdSt_City with
    ''' txtSt_City. The Guardian, Paternal and Maternal boxes carry an extra _Name suffix, and
    ''' cmdSt_No has no txtSt_ partner among these fields.
    ''' </summary>
    Friend WithEvents txtSt_Guardian_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Paternal_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Maternal_Name As System.Windows.Forms.TextBox
    Friend WithEvents cmdSt_No As System.Windows.Forms.Button
    Friend WithEvents cmdSt_City As System.Windows.Forms.Button
    Friend WithEvents cmdSt_Suburb As System.Windows.Forms.Button
    Friend WithEvents cmdSt_District As System.Windows.Forms.Button
    Friend WithEvents cmdSt_Country As System.Windows.Forms.Button
    Friend WithEvents cmdSt_Person As System.Windows.Forms.Button
    Friend WithEvents cmdSt_Religion As System.Windows.Forms.Button
    Friend WithEvents cmdSt_PrSch As System.Windows.Forms.Button
    Friend WithEvents cmdSt_Guardian As System.Windows.Forms.Button
    Friend WithEvents cmdSt_Paternal As System.Windows.Forms.Button
    Friend WithEvents cmdSt_Maternal As System.Windows.Forms.Button
    Friend WithEvents cmdSt_SpDiet As System.Windows.Forms.Button
    Friend WithEvents cmdSt_BloodGroup As System.Windows.Forms.Button
    Friend WithEvents cmdSt_Allergies As System.Windows.Forms.Button
    Friend WithEvents cmdSt_Health As System.Windows.Forms.Button
    Friend WithEvents txtSt_Allergies As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Health As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_SpDiet As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_PrSch As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Religion As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Country As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Person As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_City As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Suburb As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_District As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdRun As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmbSelectReport As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    ''' <summary>
    ''' These fields form two separate OleDb groups: the v11 objects and the underscore-prefixed
    ''' objects. myCommand belongs to neither group by name. Each field is only declared here, so it
    ''' stays Nothing until something assigns it. WithEvents allows connection events such as
    ''' StateChange to be handled with Handles clauses.
    ''' </summary>
    Friend WithEvents v11DataSet As System.Data.DataSet
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents myCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents _Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents _Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents _DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents panelSponsor As System.Windows.Forms.Panel
    ''' <summary>
    ''' Several txtsp_ boxes come in ID and _Name pairs, for example txtsp_BusinessID with
    ''' txtsp_BusinessID_Name and txtsp_MaritalStatus with txtsp_MaritalStatus_Name. Each pair sits
    ''' beside a cmdsp_ button with the same suffix.
    ''' </summary>
    Friend WithEvents txtsp_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtsp_BusinessWorkPlace As System.Windows.Forms.TextBox
    Friend WithEvents txtsp_BusinessID_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtsp_ProfessionWorkPlace As System.Windows.Forms.TextBox
    Friend WithEvents txtsp_ProfessionID_Name As System.Windows.Forms.TextBox
    Friend WithEvents cmdsp_Business As System.Windows.Forms.Button
    Friend WithEvents cmdsp_Profession As System.Windows.Forms.Button
    Friend WithEvents txtsp_BusinessID As System.Windows.Forms.TextBox
    Friend WithEvents txtsp_ProfessionID As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cmbsp_Gender As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtsp_MaritalStatus_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtsp_No As System.Windows.Forms.TextBox
    Friend WithEvents cmdsp_No As System.Windows.Forms.Button
    Friend WithEvents txtsp_MaritalStatus As System.Windows.Forms.TextBox
    Friend WithEvents cmdsp_MaritalStatus As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents panelEnrollment As System.Windows.Forms.Panel
    ''' <summary>
    ''' The en-prefixed controls use two combo boxes for term and academic year, plus one text box
    ''' and button pair for a student number, following the same pairing as the other panels.
    ''' </summary>
    Friend WithEvents cmben_term As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents cmben_academicyear As System.Windows.Forms.ComboBox
    Friend WithEvents txten_studNo As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmden_studNo As System.Windows.Forms.Button
    Friend WithEvents cmbNationality As System.Windows.Forms.ComboBox
    Friend WithEvents cmdLookupNationality As System.Windows.Forms.Button
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents cmdSalaryItem As System.Windows.Forms.Button
    Friend WithEvents txtSalaryItem As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents studPic As System.Windows.Forms.PictureBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents pic_Stud As System.Windows.Forms.PictureBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents pic__stud As System.Windows.Forms.PictureBox
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents pic_ssstu As System.Windows.Forms.PictureBox
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents pic_emp As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Unlike the controls above, this field is Public and lacks WithEvents. A Handles clause
    ''' therefore cannot bind to its events, so code must use AddHandler. It is Nothing until some
    ''' caller assigns a ComboBox to it.
    ''' </summary>
    Public LoadOption_Field As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Both strings are Public and default to Nothing rather than an empty string, so code that
    ''' reads them before assignment must allow for Nothing.
    ''' </summary>
    Public my_table As String
    Public my_rpt_table As String
    ''' <summary>
    ''' This single Dim statement declares three Double fields, and each starts at 0.0. Being
    ''' Public, any code holding a reference to the form can overwrite them.
    ''' </summary>
    Public my_term_total_fees_new, my_term_total_fees_old, my_term_total_fees_books As Double

    ''' <summary>
    ''' At class level, Dim makes this array Private to the class. It stays Nothing until a ReDim or
    ''' an assignment gives it storage, so reading Length or indexing it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim TermStudNo() As String

End Class
