Imports MNCommonLibrary
Imports SharedLibrary
Imports MNAccounting
Imports MNReport
Imports MNSecurity
Imports MNDatabaseManagement.MNDatabase
Imports System.Data.SqlClient
Imports CSLibrary.CSText
Imports CSLibrary.CSDataGrid
Imports System.Data.Odbc
Partial Public Class RSTTableActionProccessForm
    Inherits MNCommonLibrary.MNForm

#Region "Private Members"
    ''' <summary>
    ''' This field is not WithEvents, so Handles clauses cannot bind to it. Its events need
    ''' AddHandler.
    ''' </summary>
    Friend mnuOpenAction As MNMenuItem
    Private gReportHeader As ReportHeader
    Private gReportFooter As Footer

    ''' <summary>
    ''' Seventeen positional "?" markers. With ODBC, parameters bind by order, not by name, so the
    ''' command must receive exactly seventeen parameters in the procedure's order. A missing or
    ''' swapped filter value shifts every later one.
    ''' </summary>
    Private Const cQueryStatment As String = _
    "EXEC sprHandleTableAction ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"


#End Region

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is false when called from the finalizer, where managed objects must
        ' not be touched. The components container is Nothing when no non-control components were
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always runs, even when disposing is false, so the base form can release its window
        ' handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Holds non-control components so a single Dispose call releases them with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pbxCourseSeLevel As MNCommonLibrary.MNDataGridPictureBox
    Friend WithEvents FromCodeTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents CodeControlLabel As MNCommonLibrary.MNControlLabel
    Friend WithEvents ToCodeTextBox As MNCommonLibrary.MNTextBox
    Friend WithEvents MnControlLabel1 As MNCommonLibrary.MNControlLabel
    Friend WithEvents FromEditDateDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents MnControlLabel6 As MNCommonLibrary.MNControlLabel
    Friend WithEvents ToEditDateDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents MnControlLabel2 As MNCommonLibrary.MNControlLabel
    Friend WithEvents FromEditTimeTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents lblTimeStart As MNCommonLibrary.MNControlLabel
    Friend WithEvents ToEditTimeTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents MnControlLabel3 As MNCommonLibrary.MNControlLabel
    Friend WithEvents TableLookup As MNRestaurant.RSTAllTablesLookup
    Friend WithEvents Label1 As MNCommonLibrary.MNControlLabel
    Friend WithEvents Label2 As MNCommonLibrary.MNControlLabel
    Friend WithEvents ColorComboBox As MNCommonLibrary.MNColorComboBox
    Friend WithEvents MnControlLabel7 As MNCommonLibrary.MNControlLabel
    Friend WithEvents lblTimeEnd As MNCommonLibrary.MNControlLabel
    Friend WithEvents MnControlLabel4 As MNCommonLibrary.MNControlLabel
    Friend WithEvents FromActionDateDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents FromActionTimeTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents FromDurationTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents ToActionDateDateBox As MNCommonLibrary.MNDateBox
    Friend WithEvents MnControlLabel5 As MNCommonLibrary.MNControlLabel
    Friend WithEvents ToActionTimeTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents MnControlLabel8 As MNCommonLibrary.MNControlLabel
    Friend WithEvents ToDurationTimeBox As MNCommonLibrary.MNTimeBox
    Friend WithEvents MnControlLabel9 As MNCommonLibrary.MNControlLabel
    Friend WithEvents btnClose As MNCommonLibrary.MNActionButton
    Friend WithEvents btnPrint As MNCommonLibrary.MNButton
    Friend WithEvents btnView As MNCommonLibrary.MNButton
    Friend WithEvents btnColumns As MNCommonLibrary.MNButton
    Friend WithEvents MnDataGrid1 As MNCommonLibrary.MNDataGrid
    Friend WithEvents clSeLevels As MNCommonLibrary.MNSecurityLevelCheckedListBox
    Friend WithEvents lblSeLevels As MNCommonLibrary.MNControlLabel
    Friend WithEvents GroupBox1 As MNCommonLibrary.MNGroupBox
    Friend WithEvents GroupBox2 As MNCommonLibrary.MNGroupBox
    Friend WithEvents GroupBox3 As MNCommonLibrary.MNGroupBox
    Friend WithEvents txtAddress As MNCommonLibrary.MNTextBox
    Friend WithEvents lblAddress As MNCommonLibrary.MNControlLabel
    Friend WithEvents GroupBox4 As MNCommonLibrary.MNGroupBox
    Friend WithEvents MnControlLabel11 As MNCommonLibrary.MNControlLabel
    Friend WithEvents ActionTypeCheckedListBox As MNRestaurant.RSTTableActionTypeCheckListBox
    Friend WithEvents dgActionTypeComboBox As MNRestaurant.RSTTableActionTypeComboBox
    Friend WithEvents RstAllTablesLookup1 As MNRestaurant.RSTAllTablesLookup

End Class
