' Declares the designer-managed half of a weighing form. It holds WithEvents fields for its
' labels, text boxes, panels, tab pages, tool strip, timer and error provider, and form-level
' state shared by every other partial part of FrmPeseeAdmin: an OleDb adapter and dataset, spare
' tab page references, path and process fields, the opening mode and Excel interop references.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmPeseeAdmin
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses in the form's code bind to these controls' events, so
    ''' renaming a field means updating those clauses too.
    ''' </summary>
    Friend WithEvents txtTamis18 As TextBox
    Friend WithEvents Label110 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents TxtBoxTauxRefaction As TextBox
    Friend WithEvents TxtBoxHumidite As TextBox
    Friend WithEvents Label79 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents TabPageEmpo As TabPage
    Friend WithEvents TabPageAucun As TabPage
    ''' <summary>
    ''' A PowerPacks shape is only drawn when placed inside a ShapeContainer, which is why
    ''' RectangleShape1 comes with this container.
    ''' </summary>
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Label57 As Label
    Friend WithEvents TextBoxNumLot As TextBox
    Friend WithEvents Panel17 As Panel
    Friend WithEvents TextBoxPlombB As TextBox
    Friend WithEvents Label119 As Label
    Friend WithEvents TextBoxTareContB As TextBox
    Friend WithEvents Label120 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents TextBoxContB As TextBox
    Friend WithEvents Label118 As Label
    Friend WithEvents Label117 As Label
    Friend WithEvents TextBoxTareContA As TextBox
    Friend WithEvents Label116 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents TextBoxContA As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents TextBoxPlombA As TextBox
    Friend WithEvents Label75 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents TextBoxRecolte As TextBox
    Friend WithEvents TextBoxBooking As TextBox
    Friend WithEvents TextBoxOt As TextBox
    Friend WithEvents Label71 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents TextBoxDossier As TextBox
    Friend WithEvents TextBoxLivraison As TextBox
    Friend WithEvents TextBoxFo As TextBox
    Friend WithEvents TextBoxDestNavire As TextBox
    Friend WithEvents TextBoxNavire As TextBox
    Friend WithEvents TextBoxAconier As TextBox
    Friend WithEvents TextBoxPort As TextBox
    Friend WithEvents TxtBoxControle As TextBox
    Friend WithEvents Label58 As Label
    Friend WithEvents ComboGradeCafe As ComboBox
    Friend WithEvents Label59 As Label
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Button2 As Button
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents Button4 As Button
    Friend WithEvents Label62 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents btn_VersReglement As Button
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label63 As Label

    ''' <summary>
    ''' Class-level Dim fields are Private, yet every method across the partial class files shares
    ''' the same adapter and dataset instance.
    ''' </summary>
    Dim MonDA As OleDbDataAdapter
    Dim MonDataSet As DataSet

    ''' <summary>
    ''' These TabPage references start as Nothing and hold no page until some code assigns one.
    ''' </summary>
    Dim NewTabPage As TabPage
    Dim NewTabPage2 As TabPage

    Dim CheminApp As String
    Dim fichier As String
    Dim ProcId As Integer
    Dim strTypePesee As String


    'definit l'ouverture du formulaire
    'à 1 :création d'une nouvelle pesee
    'à 2 : modification d'une pesée 
    'à 3 : consultation d'une pesée
    Dim intTypeOuverture As Integer
    ''' <summary>
    ''' Like intTypeOuverture, these Integer fields hold 0 until assigned, which lies outside the 1
    ''' to 3 opening modes listed above.
    ''' </summary>
    Dim mpvFiltre As Integer
    Dim CalculEncour As Integer
    ''' <summary>
    ''' The workbook and worksheet are early-bound through the Interop import, while xlApp is typed
    ''' Object, so member calls on it are late-bound and resolved only at run time.
    ''' </summary>
    Dim MyExcelApplication As Microsoft.Office.Interop.Excel.Application
    Dim MyExcelFile As Microsoft.Office.Interop.Excel.Workbook
    Dim MyExcelSheetRefaction As Excel.Worksheet
    Public xlApp As Object

End Class
