''' <summary>
''' Checks that clicking cmdCnx opens DlgCnx showing the saved server.
''' </summary>
<Collection("My.Settings")>
Public Class frmPerCtbAbr_CmbTests

    <Fact>
    Public Sub cmdCnx_AbreDlgCnxConLoGuardado()
        My.Settings.Svr = "svrF"
        My.Settings.Save()
        Dim frm As New frmPerCtbAbr_Cmb
        frm.Show()
        Dim svr As String = Nothing
        ' ShowDialog blocks PerformClick, so a timer ticking inside the modal message loop reads
        ' the dialog's server box and closes it. ToList copies OpenForms because closing a form
        ' changes that collection.
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 For Each dlg In Application.OpenForms.OfType(Of DlgCnx)().ToList()
                                     svr = dlg.txtSvr.Text
                                     dlg.Close()
                                 Next
                             End Sub
        tmr.Start()
        frm.cmdCnx.PerformClick()
        tmr.Dispose()
        frm.Close()
        Assert.Equal("svrF", svr)
    End Sub
End Class
