' Stand-in for DevExpress.XtraEditors (XtraForm, PanelControl, XtraMessageBox), which cannot be
' had: the plain WinForms Form, Panel and MessageBox they are built on.
Imports System.ComponentModel

Namespace Global.DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _borderStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles = Global.DevExpress.XtraEditors.Controls.BorderStyles.Default

        Public Shadows Property BorderStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As Global.DevExpress.XtraEditors.Controls.BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = Global.DevExpress.XtraEditors.Controls.BorderStyles.Style3D, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public NotInheritable Class XtraMessageBox
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            ' Shows the plain WinForms message box, without the DevExpress look and feel that
            ' XtraMessageBox gives its dialogs.
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

End Namespace

Namespace Global.DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        Style3D
    End Enum

End Namespace
