' Declares the state of an administration form: dozens of Windows Forms controls held in Friend
' WithEvents fields, two separate groups of OleDb objects (each a connection, command, data
' adapter and DataSet), an open-file dialog, a folder dialog, a block of Public fields that
' outside code can set, and two private integer counters. Every control field is WithEvents, so a
' method of this class with a Handles clause on one of them is attached to whichever instance the
' field currently holds, and is re-attached automatically when the field is reassigned. No field
' has an initializer, so object fields start as Nothing and the integers start at 0. The Imports
' let the rest of the class name mail, file and Office interop types without their namespace
' prefixes.
Imports System.net.Mail
Imports System.io
Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAdministration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds no container until something assigns one. Any disposal logic that walks it must first
    ''' test it for Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives code anywhere in the same assembly direct access to these buttons, not only
    ''' code inside the form. Because they are WithEvents, replacing a button object detaches
    ''' Handles-bound handlers from the old button and binds them to the new one.
    ''' </summary>
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdFind As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdCreate As System.Windows.Forms.Button
    Friend WithEvents txtSchoolCode As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The numbered labels carry no logic of their own. Being WithEvents, they follow the same
    ''' re-binding rule as the buttons when reassigned.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' These fields combine TextBox, ComboBox, DateTimePicker and PictureBox controls. A
    ''' DateTimePicker always holds some date value, so reading it never yields an empty value the
    ''' way a TextBox can.
    ''' </summary>
    Friend WithEvents txtVision As System.Windows.Forms.TextBox
    Friend WithEvents txtMission As System.Windows.Forms.TextBox
    Friend WithEvents txtSchoolNote As System.Windows.Forms.TextBox
    Friend WithEvents txtSchoolFax As System.Windows.Forms.TextBox
    Friend WithEvents txtTelephone As System.Windows.Forms.TextBox
    Friend WithEvents txtSchoolPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtSchoolLocation As System.Windows.Forms.TextBox
    Friend WithEvents txtSchoolName As System.Windows.Forms.TextBox
    Friend WithEvents cmbSchoolType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFirstAcaYear As System.Windows.Forms.ComboBox
    Friend WithEvents txtContactName As System.Windows.Forms.TextBox
    Friend WithEvents dateDateFounded As System.Windows.Forms.DateTimePicker
    Friend WithEvents picSchoolCrest As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The v11 objects form one self-contained data path: the command runs over the v11 connection,
    ''' and the adapter can fill the DataSet from it. Their connection is separate from the Lov
    ''' connection, so opening, closing or failing one leaves the other's state unchanged.
    ''' </summary>
    Friend WithEvents v11DataSet As System.Data.DataSet
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Combo boxes and text boxes in this run are plain control references. Any value read from a
    ''' ComboBox's Text is a String, and numeric use needs an explicit conversion that throws on
    ''' non-numeric text.
    ''' </summary>
    Friend WithEvents cmbDoors As System.Windows.Forms.ComboBox
    Friend WithEvents txtClassCode As System.Windows.Forms.TextBox
    Friend WithEvents cmbChairs As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTables As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWindows As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAirConditioner As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLights As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBookShelves As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFans As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWallClocks As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTeacherChairs As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTeacherTables As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDefaultNoTeachers As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDefaultSize As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAcademicYear As System.Windows.Forms.ComboBox
    Friend WithEvents txtClassName As System.Windows.Forms.TextBox
    Friend WithEvents picClass As System.Windows.Forms.PictureBox
    Friend WithEvents cmbFloorType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWallColour As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMarkerType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBoardType As System.Windows.Forms.ComboBox
    Friend WithEvents txtClassNote As System.Windows.Forms.TextBox
    ''' <summary>
    ''' cmbS1 to cmbS12 are twelve separate fields declared out of numeric order. Declaration order
    ''' has no runtime effect, but code that treats them as a sequence has to name each field
    ''' individually, because they are not held in an array.
    ''' </summary>
    Friend WithEvents cmbS1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTermArchive As System.Windows.Forms.ComboBox
    Friend WithEvents txtTermNote As System.Windows.Forms.TextBox
    Friend WithEvents txtTermName As System.Windows.Forms.TextBox
    Friend WithEvents txtTermCode As System.Windows.Forms.TextBox
    Friend WithEvents cmbClassCode As System.Windows.Forms.ComboBox
    Friend WithEvents dateTermStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbMidTermDays As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTermDays As System.Windows.Forms.ComboBox
    Friend WithEvents dateMidTermStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateTermEnd As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' The field has the same name as its type. Inside this class the bare name resolves to the
    ''' field, so creating a new dialog of that type here needs the fully qualified type name, as
    ''' this declaration uses.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmbArchive As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS10 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS9 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS12 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbS11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox like the ones above; its selected text reaches numeric code only through an
    ''' explicit conversion.
    ''' </summary>
    Friend WithEvents cmbNoSubjects As System.Windows.Forms.ComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents cmdLookupSchoolType As System.Windows.Forms.Button
    Friend WithEvents cmdLookupSchoolName As System.Windows.Forms.Button
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    ''' <summary>
    ''' The second OleDb group uses its own connection and DataSet. Rows filled through
    ''' LovDataAdapter land in LovDataSet and never mix with v11DataSet, unless code copies them
    ''' across.
    ''' </summary>
    Friend WithEvents LovCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents LovConnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents LovDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents LovDataSet As System.Data.DataSet
    Friend WithEvents cmdLookupSchoolCode As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents cmbClassMaster As System.Windows.Forms.ComboBox
    Friend WithEvents txtClassEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels are containers; any controls placed inside one move, hide and disable along with it.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmdSavePicture As System.Windows.Forms.Button
    ''' <summary>
    ''' The OpenFileDialog reports its choice through ShowDialog's result. Its FileName should be
    ''' read only after an OK result, since on Cancel it keeps whatever value it held before.
    ''' </summary>
    Friend WithEvents OpenPictureDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdGetClassPicture As System.Windows.Forms.Button
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents picClassTerm As System.Windows.Forms.PictureBox
    Friend WithEvents cmbHolidays As System.Windows.Forms.ComboBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents txtClassTermName As System.Windows.Forms.TextBox
    Friend WithEvents cmbNoWeeks As System.Windows.Forms.ComboBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    ''' <summary>
    ''' cmdBack and cmdNext are ordinary WithEvents buttons with no handlers declared on them in
    ''' this class body.
    ''' </summary>
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdSelectTermDates As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents cmdLpTermDays As System.Windows.Forms.Button
    Friend WithEvents cmdManageThisTermFees As System.Windows.Forms.Button
    Friend WithEvents cmdUserLov As System.Windows.Forms.Button
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Public fields rather than properties, so any caller can overwrite them at any moment without
    ''' validation. adminType is Nothing until assigned, and VB's = comparison on strings treats
    ''' Nothing as equal to "", so a test against "" also matches an unset value.
    ''' </summary>
    Public adminType As String
    ''' <summary>
    ''' LoadOption_Table stores text, while LoadOption_Field stores a reference to a ComboBox.
    ''' Assigning the field shares that control rather than copying it, so changes made through
    ''' either name affect the same object.
    ''' </summary>
    Public LoadOption_Table As String
    Public LoadOption_Field As ComboBox
    ''' <summary>
    ''' Three strings are paired with two TextBox references. The strings are copies of text taken
    ''' at assignment time, but the TextBox fields point at live controls whose Text can change
    ''' afterwards.
    ''' </summary>
    Public tabTable As String
    Public tabID As String
    Public tabName As String
    Public tabNameTextBox As TextBox
    Public tabIDTextBox As TextBox
    ''' <summary>
    ''' Like the tab fields, these pair a control reference (subj_cmb, subj_txt) with plain strings
    ''' (subj_id, subj_name). The strings do not follow later edits to the controls.
    ''' </summary>
    Public subj_cmb As ComboBox
    Public subj_id As String
    Public subj_txt As TextBox
    Public subj_name As String
    ''' <summary>
    ''' Starts as Nothing. A = "" test in VB is therefore true for it until some code assigns a
    ''' name.
    ''' </summary>
    Public className As String

    ''' <summary>
    ''' Dim at class level makes both counters Private and starts them at 0. VB checks integer
    ''' overflow by default, so incrementing either past Int32.MaxValue (2147483647) throws
    ''' OverflowException instead of wrapping to a negative number.
    ''' </summary>
    Dim _n_checker As Int32
    Dim noSelected As Int32
End Class
