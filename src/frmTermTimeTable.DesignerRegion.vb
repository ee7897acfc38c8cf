Imports System.Data.OleDb
Imports System.io
Partial Public Class frmTermTimeTable
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region

End Class
