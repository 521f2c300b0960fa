<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEmballageListe
    Inherits FrmListe

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Text = "Emballage"
        '
        'Label2
        '
        Me.Label2.Text = "Tare"
        '
        'FrmEmballageListe
        '
        Me.Name = "FrmEmballageListe"
        Me.Text = "EMBALLAGES"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
