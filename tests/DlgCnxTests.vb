''' <summary>
''' Tests that DlgCnx loads the saved connection settings into its controls and writes edited values
''' back when closed through cmdAcp or cmdCnc. Each test first persists a known state with Guardar
''' and drives the dialog through its controls. It then calls My.Settings.Reload so that assertions
''' read the saved store rather than in-memory values. The shared collection name keeps these tests
''' from running in parallel with other tests that touch the same settings.
''' </summary>
<Collection("My.Settings")>
Public Class DlgCnxTests

    Private Shared Sub Guardar(ByVal svr As String, ByVal bd As String, ByVal usr As String, ByVal psw As String, ByVal trusted As Boolean)
        With My.Settings
            .Svr = svr : .BD = bd : .Usr = usr : .Psw = psw : .Trusted = trusted
            .Save()
        End With
    End Sub

    ''' <summary>
    ''' Focuses the box, sets its text, then moves focus to sig, so any handler tied to the box
    ''' losing focus runs with the new value.
    ''' </summary>
    Private Shared Sub Escribir(ByVal txt As TextBox, ByVal valor As String, ByVal sig As Control)
        txt.Focus()
        txt.Text = valor
        sig.Focus()
    End Sub

    <Fact>
    Public Sub Load_MuestraLoGuardado()
        Guardar("svr", "bd", "usr", "psw", True)
        Dim dlg As New DlgCnx
        dlg.Show()
        Assert.Equal({"svr", "bd", "usr", "psw"}, {dlg.txtSvr.Text, dlg.txtBD.Text, dlg.txtUsr.Text, dlg.txtPsw.Text})
        Assert.True(dlg.chkTrusted.Checked)
        dlg.Close()
    End Sub

    <Fact>
    Public Sub Aceptar_GuardaLoEscrito()
        Guardar("", "", "", "", False)
        Dim dlg As New DlgCnx
        dlg.Show()
        Escribir(dlg.txtSvr, "svr1", dlg.txtBD)
        Escribir(dlg.txtBD, "bd1", dlg.txtUsr)
        Escribir(dlg.txtUsr, "usr1", dlg.txtPsw)
        Escribir(dlg.txtPsw, "psw1", dlg.cmdAcp)
        dlg.cmdAcp.PerformClick()
        Assert.False(dlg.Visible)
        My.Settings.Reload()
        Assert.Equal({"svr1", "bd1", "usr1", "psw1"}, {My.Settings.Svr, My.Settings.BD, My.Settings.Usr, My.Settings.Psw})
    End Sub

    <Fact>
    Public Sub Cancelar_GuardaLosCampos()
        Guardar("svr", "bd", "usr", "psw", False)
        Dim dlg As New DlgCnx
        dlg.Show()
        ' Cancel is expected to persist the edited server too, not discard it.
        Escribir(dlg.txtSvr, "svr2", dlg.cmdCnc)
        dlg.cmdCnc.PerformClick()
        Assert.False(dlg.Visible)
        My.Settings.Reload()
        Assert.Equal("svr2", My.Settings.Svr)
    End Sub

    <Fact>
    Public Sub Trusted_SeGuardaTalCual()
        Guardar("svr", "bd", "usr", "psw", False)
        Dim dlg As New DlgCnx
        dlg.Show()
        dlg.chkTrusted.Checked = True
        dlg.cmdAcp.PerformClick()
        My.Settings.Reload()
        Assert.True(My.Settings.Trusted)

        ' A fresh dialog checks the opposite direction, so a value stuck in either state fails.
        dlg = New DlgCnx
        dlg.Show()
        dlg.chkTrusted.Checked = False
        dlg.cmdAcp.PerformClick()
        My.Settings.Reload()
        Assert.False(My.Settings.Trusted)
    End Sub
End Class
