Partial Class FrmPesee
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents Label64 As Label
    Friend WithEvents TextBoxTransitaire As TextBox
    Friend WithEvents Label63 As Label
    Friend WithEvents cmbCodeCieMaritime As ComboBox
    Friend WithEvents cmbLibelleCieMaritime As ComboBox
    Friend WithEvents Label72 As Label
    Friend WithEvents TextBoxLotBrousse As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents TextBoxMarque As TextBox
    Friend WithEvents Label126 As Label
    Friend WithEvents TextBoxTareHab As TextBox
    Friend WithEvents Label127 As Label
    Friend WithEvents TextBoxCoefRecond As TextBox
    Friend WithEvents TextBoxSacDechires As TextBox
    Friend WithEvents Label123 As Label
    Friend WithEvents TextBoxSacRecond As TextBox
    Friend WithEvents Label124 As Label
    Friend WithEvents TextBoxSacSains As TextBox
    Friend WithEvents Label122 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents rdBtnGE As RadioButton
    Friend WithEvents rdBtnPE As RadioButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Label115 As Label
    Friend WithEvents TextBoxContA As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents TextBoxContB As TextBox
    Friend WithEvents Label118 As Label

    Public Enum lstTypeOuverture As Integer
        ModeAjouter = 0
        ModeModifier = 1
        ModeVide = 2
        Consultation = 3
    End Enum
End Class
