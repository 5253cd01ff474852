''' <summary>
''' Shows DlgCnx modally over this form when cmdCnx is clicked, then disposes it.
''' </summary>
Public Class frmPerCtbAbr_Cmb

    Private Sub cmdCnx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCnx.Click
        Using dlg As New DlgCnx
            dlg.ShowDialog(Me)
        End Using
    End Sub
End Class
