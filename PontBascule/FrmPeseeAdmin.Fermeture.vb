Imports System.Data.OleDb


Partial Public Class FrmPeseeAdmin
    Inherits System.Windows.Forms.Form

    Private Sub InitGrid()

    End Sub

    ''' <summary>
    ''' Runs however the form is closed, so the weighing button in the main window is always
    ''' re-enabled here and the helper process started for this screen is ended with it.
    ''' </summary>
    Private Sub FrmPeseeAdmin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'On réactive le bouton
        MDIPesee.BarButtonItemPesee.Enabled = True
        FermerExcel()
        ' Zero means no helper process was recorded, and nothing is killed in that case.
        If ProcId <> 0 Then
            ' Kill ends the process at once without letting it close or save. If no process with
            ' this id is still running, GetProcessById throws an ArgumentException, which is
            ' caught here so the form still closes.
            Try
                Process.GetProcessById(ProcId).Kill()
            Catch ex As ArgumentException
            Catch ex As InvalidOperationException
            End Try
        End If
    End Sub

    Public Sub FermerExcel()

    End Sub

End Class
