''' <summary>
''' A dialog for editing connection settings: on load it copies the server, database, user, password
''' and trusted flag from My.Settings into private fields and the controls. Each control's Validated
''' or CheckedChanged handler copies its edit back into the matching field. Every close writes the
''' fields to My.Settings and saves them.
''' </summary>
Public Class DlgCnx
    Private _BD As String
    Private _Trusted As Boolean = False
    Private _Svr As String
    Private _Usr As String
    Private _Psw As String

    ''' <summary>
    ''' Writes the fields rather than the controls, so typed text that has not yet raised Validated
    ''' is not stored.
    ''' </summary>
    Private Sub Prf_Grd()

        With My.Settings
            .BD = _BD
            .Svr = _Svr
            .Usr = _Usr
            .Psw = _Psw
            .Trusted = _Trusted

            .Save()
        End With
    End Sub
    ''' <summary>
    ''' Filling the fields first means an unedited dialog saves back the loaded values.
    ''' </summary>
    Private Sub Prf_Crg()

        With My.Settings
            _BD = .BD
            _Svr = .Svr
            _Usr = .Usr
            _Psw = .Psw
            _Trusted = .Trusted
        End With
        Me.txtSvr.Text = _Svr
        Me.txtBD.Text = _BD
        Me.txtUsr.Text = _Usr
        Me.txtPsw.Text = _Psw
        Me.chkTrusted.Checked = _Trusted
    End Sub

    Private Sub txtSvr_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSvr.Validated
        _Svr = Me.txtSvr.Text
    End Sub

    Private Sub txtBD_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBD.Validated
        _BD = Me.txtBD.Text
    End Sub

    Private Sub txtUsr_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUsr.Validated
        _Usr = Me.txtUsr.Text
    End Sub

    Private Sub txtPsw_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPsw.Validated
        _Psw = Me.txtPsw.Text
    End Sub

    ''' <summary>
    ''' Runs on every close, so cancel also saves, and accept saves a second time.
    ''' </summary>
    Private Sub DlgCnx_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Prf_Grd()
    End Sub

    Private Sub DlgCnx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Prf_Crg()
    End Sub

    Private Sub cmdAcp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcp.Click
        Prf_Grd()
        Me.Close()
    End Sub

    Private Sub cmdCnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCnc.Click
        Me.Close()
    End Sub

    Private Sub chkTrusted_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTrusted.CheckedChanged
        _Trusted = Me.chkTrusted.Checked
    End Sub
End Class
