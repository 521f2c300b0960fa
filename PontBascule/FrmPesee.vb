' Declares the fields of a Windows Forms form: OLE DB data access, tab pages, Excel interop
' handles, and string and integer state.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmPesee
    Inherits System.Windows.Forms.Form

    Private MonDA As OleDbDataAdapter
    Private NewTabPage As TabPage
    Private NewTabPage2 As TabPage
    Private fichier As String
    Private ProcId As Integer
    Private strTypePesee As String
    Private intTypeOuverture As Integer
    Private mpvFiltre As Integer
    ''' <summary>
    ''' These Excel fields use the interop types, so member calls on them are checked at compile
    ''' time.
    ''' </summary>
    Dim MyExcelApplication As Microsoft.Office.Interop.Excel.Application
    Dim MyExcelFile As Microsoft.Office.Interop.Excel.Workbook
    Dim MyExcelSheetRefaction As Microsoft.Office.Interop.Excel.Worksheet
    ''' <summary>
    ''' Typed Object and Public, so calls through xlApp are late-bound and fail only at run time.
    ''' </summary>
    Public xlApp As Object
    Dim A_CreerExp As String
    Dim A_InfoUsine As String
    Dim A_Pesee As String
    Dim A_reediter As String
    Dim A_Stat As String
    Dim A_Param As String
    Dim A_Acces As String
    Dim A_Ports As String
    Dim A_Analyses As String
    Dim A_Reglement As String
    Dim A_Correction As String
    Dim A_Supprimer As String
    Dim A_CreerFour As String
    Dim A_CreerCli As String

    ''' <summary>
    ''' Container field of the Windows Forms designer pattern; these declarations assign it no
    ''' value.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
