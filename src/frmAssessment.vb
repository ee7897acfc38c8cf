' Declares the fields of a Windows Forms assessment form. It holds a set of OleDb data-access
' objects, and twelve numbered rows of text boxes (S1 to S12) with code, name, raw score, score,
' marks, grade, position and remark columns. It also holds combo boxes for the student, term, year
' and ratings, plus several public and private values. Because the class is Partial, these fields
' are shared state for every other declaration of frmAssessment. Declaring the controls WithEvents
' lets methods anywhere in the class handle their events through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAssessment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An IContainer groups components so they can be disposed along with the form; it stays
    ''' Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The four ADO.NET objects work as a set: the command runs over the connection, and the
    ''' adapter copies the result rows into the DataSet as tables that can be read or edited
    ''' offline.
    ''' </summary>
    Friend WithEvents v11DataSet As System.Data.DataSet
    Friend WithEvents v11Connection As System.Data.OleDb.OleDbConnection
    Friend WithEvents v11Command As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' An OleDbDataAdapter only writes DataSet changes back when it has insert, update or delete
    ''' commands set, so a save through it depends on those being configured.
    ''' </summary>
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    ''' <summary>
    ''' The Text and SelectedIndex of a ComboBox can disagree when the user types freely, so code
    ''' reading the chosen item should check SelectedIndex for -1 first.
    ''' </summary>
    Friend WithEvents cmbStudent As System.Windows.Forms.ComboBox
    Friend WithEvents txtNoStudents As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' The S1 to S12 boxes form twelve rows, with ten column groups each holding exactly twelve
    ''' boxes. A row is addressed only by the number after S, so adding or renaming a column means
    ''' doing it for all twelve names.
    ''' </summary>
    Friend WithEvents txtS12_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS11_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS10_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS9_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS8_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS7_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS6_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS5_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS4_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS3_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS2_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS1_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtS12_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS11_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS10_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS9_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS8_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS7_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS6_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS5_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS4_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS3_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS2_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS1_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtS12_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS11_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS10_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS9_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS8_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS7_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS6_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS5_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS4_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS3_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS2_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS1_Position As System.Windows.Forms.TextBox
    Friend WithEvents txtS12_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS11_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS10_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS9_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS8_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS7_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS6_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS5_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS4_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS3_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS2_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS1_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txtS12_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS11_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS10_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS9_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS8_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS7_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS6_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS5_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS4_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS3_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS2_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS1_Grade As System.Windows.Forms.TextBox
    Friend WithEvents txtS12_Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtS11_Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtS10_Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtS9_Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtS8_Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtS7_Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtS6_Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtS5_Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtS4_Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtS3_Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtS2_Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtS1_Marks As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ScoreB and ScoreA are separate groups from RawScoreB and RawScoreA declared further down;
    ''' any code that fills one row must set the boxes in both places.
    ''' </summary>
    Friend WithEvents txtS12_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS11_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS10_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS9_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS8_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS7_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS6_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS5_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS4_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS3_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS2_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS1_ScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS12_ScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS11_ScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS10_ScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS9_ScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS8_ScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS7_ScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS6_ScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS5_ScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS4_ScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS3_ScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS2_ScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS1_ScoreA As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A PictureBox keeps its Image until it is replaced. Loading a new picture without disposing
    ''' the old Image keeps the old one in memory until it is collected.
    ''' </summary>
    Friend WithEvents picStudent As System.Windows.Forms.PictureBox
    Friend WithEvents cmdPreviewTerminalReport As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' The attitude, conduct, promotion and interest choices are held in ComboBoxes, so their
    ''' values arrive as text and need converting before any numeric use.
    ''' </summary>
    Friend WithEvents cmbAttitude As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConduct As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPromoted As System.Windows.Forms.ComboBox
    Friend WithEvents txtAggregate As System.Windows.Forms.TextBox
    Friend WithEvents txtPosition As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A DateTimePicker always holds a date in Value and has no empty state unless ShowCheckBox is
    ''' used, so a record saved without touching it still gets whatever date the picker showed.
    ''' </summary>
    Friend WithEvents dateNextTerm As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbInterest As System.Windows.Forms.ComboBox
    Friend WithEvents cmdLookupTerm As System.Windows.Forms.Button
    Friend WithEvents cmbTermCode As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The twelve RawScoreB and twelve RawScoreA boxes mirror the row numbering of the earlier
    ''' groups, so S1 here pairs with S1_ScoreB and S1_ScoreA above.
    ''' </summary>
    Friend WithEvents txtS12_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS11_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS10_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS9_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS8_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS7_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS6_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS5_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS4_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS3_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS2_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS1_RawScoreB As System.Windows.Forms.TextBox
    Friend WithEvents txtS12_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS11_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS10_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS9_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS8_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS7_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS6_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS5_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS4_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS3_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS2_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents txtS1_RawScoreA As System.Windows.Forms.TextBox
    Friend WithEvents cmbAY As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblStudentInfo As System.Windows.Forms.Label
    ''' <summary>
    ''' Both check boxes are plain Boolean toggles. The second keeps its name exactly as spelled, so
    ''' any Handles clause or reference has to match that spelling.
    ''' </summary>
    Friend WithEvents chkNoAggregate As System.Windows.Forms.CheckBox
    Friend WithEvents chkNoClassPostions As System.Windows.Forms.CheckBox
    Friend WithEvents lblNoAssessment As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A single ToolTip component can serve every control on the form, each through its own
    ''' SetToolTip call.
    ''' </summary>
    Friend WithEvents ToolTipAss As System.Windows.Forms.ToolTip
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label

    ''' <summary>
    ''' These two members are Public, so code outside the form can set them before the form uses
    ''' them. LoadOption_Field stores a reference to a ComboBox, not a copy of its items.
    ''' </summary>
    Public LoadOption_Table As String
    Public LoadOption_Field As ComboBox
    ''' <summary>
    ''' Short holds -32768 to 32767. Assigning a larger Integer or Double here raises an
    ''' OverflowException under Visual Basic's default overflow checking rather than wrapping.
    ''' </summary>
    Public studAggregate As Short
    ''' <summary>
    ''' An Integer field starts at 0 until it is assigned.
    ''' </summary>
    Private noEStudents As Integer
    ''' <summary>
    ''' The array is declared without bounds, so it is Nothing until a ReDim or assignment gives it
    ''' storage; indexing it before then throws a NullReferenceException.
    ''' </summary>
    Private myStudID() As String
    Private n As Integer
    Private _n_checker As Integer
    ''' <summary>
    ''' The String fields start as Nothing and the Double fields start at 0 until something in the
    ''' class assigns them.
    ''' </summary>
    Private ex_AcademicYear As String
    Private ex_A As Double
    Private ex_B As Double
    ''' <summary>
    ''' These String fields start as Nothing. Visual Basic's = operator treats Nothing as equal to
    ''' an empty string, but calling a method on Nothing throws a NullReferenceException.
    ''' </summary>
    Private student_ambition As String
    Private mother_name As String
    Private father_name As String
    Private guardian_name As String
    ''' <summary>
    ''' Like the name fields above, stu_name_cmd is a plain String that keeps whatever was last
    ''' written to it until the form is discarded.
    ''' </summary>
    Private stu_name_cmd As String

End Class
