Partial Class frmRptPara
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtSt_Suburb_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_City_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_District_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Health_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Allergies_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Person_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Religion_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_PrSch_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_SpDiet_Name As System.Windows.Forms.TextBox
    Friend WithEvents cmbSt_Region As System.Windows.Forms.ComboBox
    Friend WithEvents txtSt_Guardian As System.Windows.Forms.TextBox
    Friend WithEvents cmbst_Sickler As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSt_RegTerm As System.Windows.Forms.ComboBox
    Friend WithEvents txtSt_BloodGroup As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Maternal As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Paternal As System.Windows.Forms.TextBox
    Friend WithEvents txtSt_Country_Name As System.Windows.Forms.TextBox
    Friend WithEvents cmbSt_Status As System.Windows.Forms.ComboBox
    Friend WithEvents dateSt_RegDateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateSt_RegDateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbSt_RegAY As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSt_Gender As System.Windows.Forms.ComboBox
    Friend WithEvents txtSt_No As System.Windows.Forms.TextBox
    Friend WithEvents dateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbUserID As System.Windows.Forms.ComboBox
    Friend WithEvents dateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents v11DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents myConnection As System.Data.OleDb.OleDbConnection
    Friend WithEvents myDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents chkPayForOnlyBooks As System.Windows.Forms.CheckBox
End Class
