<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgCnx
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSvr = New System.Windows.Forms.Label()
        Me.lblBD = New System.Windows.Forms.Label()
        Me.txtSvr = New System.Windows.Forms.TextBox()
        Me.txtBD = New System.Windows.Forms.TextBox()
        Me.chkTrusted = New System.Windows.Forms.CheckBox()
        Me.lblUsr = New System.Windows.Forms.Label()
        Me.lblPsw = New System.Windows.Forms.Label()
        Me.txtUsr = New System.Windows.Forms.TextBox()
        Me.txtPsw = New System.Windows.Forms.TextBox()
        Me.cmdAcp = New System.Windows.Forms.Button()
        Me.cmdCnc = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblSvr
        '
        Me.lblSvr.AutoSize = True
        Me.lblSvr.Location = New System.Drawing.Point(9, 12)
        Me.lblSvr.Name = "lblSvr"
        Me.lblSvr.Size = New System.Drawing.Size(46, 13)
        Me.lblSvr.TabIndex = 0
        Me.lblSvr.Text = "Servidor"
        '
        'lblBD
        '
        Me.lblBD.AutoSize = True
        Me.lblBD.Location = New System.Drawing.Point(9, 41)
        Me.lblBD.Name = "lblBD"
        Me.lblBD.Size = New System.Drawing.Size(75, 13)
        Me.lblBD.TabIndex = 1
        Me.lblBD.Text = "Base de datos"
        '
        'txtSvr
        '
        Me.txtSvr.Location = New System.Drawing.Point(103, 12)
        Me.txtSvr.Name = "txtSvr"
        Me.txtSvr.Size = New System.Drawing.Size(100, 20)
        Me.txtSvr.TabIndex = 2
        '
        'txtBD
        '
        Me.txtBD.Location = New System.Drawing.Point(103, 38)
        Me.txtBD.Name = "txtBD"
        Me.txtBD.Size = New System.Drawing.Size(100, 20)
        Me.txtBD.TabIndex = 3
        '
        'chkTrusted
        '
        Me.chkTrusted.AutoSize = True
        Me.chkTrusted.Location = New System.Drawing.Point(105, 64)
        Me.chkTrusted.Name = "chkTrusted"
        Me.chkTrusted.Size = New System.Drawing.Size(62, 17)
        Me.chkTrusted.TabIndex = 4
        Me.chkTrusted.Text = "Trusted"
        Me.chkTrusted.UseVisualStyleBackColor = True
        '
        'lblUsr
        '
        Me.lblUsr.AutoSize = True
        Me.lblUsr.Location = New System.Drawing.Point(9, 92)
        Me.lblUsr.Name = "lblUsr"
        Me.lblUsr.Size = New System.Drawing.Size(43, 13)
        Me.lblUsr.TabIndex = 5
        Me.lblUsr.Text = "Usuario"
        '
        'lblPsw
        '
        Me.lblPsw.AutoSize = True
        Me.lblPsw.Location = New System.Drawing.Point(9, 116)
        Me.lblPsw.Name = "lblPsw"
        Me.lblPsw.Size = New System.Drawing.Size(53, 13)
        Me.lblPsw.TabIndex = 6
        Me.lblPsw.Text = "Password"
        '
        'txtUsr
        '
        Me.txtUsr.Location = New System.Drawing.Point(103, 85)
        Me.txtUsr.Name = "txtUsr"
        Me.txtUsr.Size = New System.Drawing.Size(100, 20)
        Me.txtUsr.TabIndex = 7
        '
        'txtPsw
        '
        Me.txtPsw.Location = New System.Drawing.Point(103, 113)
        Me.txtPsw.Name = "txtPsw"
        Me.txtPsw.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPsw.Size = New System.Drawing.Size(100, 20)
        Me.txtPsw.TabIndex = 8
        '
        'cmdAcp
        '
        Me.cmdAcp.Location = New System.Drawing.Point(47, 154)
        Me.cmdAcp.Name = "cmdAcp"
        Me.cmdAcp.Size = New System.Drawing.Size(75, 23)
        Me.cmdAcp.TabIndex = 9
        Me.cmdAcp.Text = "Aceptar"
        Me.cmdAcp.UseVisualStyleBackColor = True
        '
        'cmdCnc
        '
        Me.cmdCnc.Location = New System.Drawing.Point(128, 154)
        Me.cmdCnc.Name = "cmdCnc"
        Me.cmdCnc.Size = New System.Drawing.Size(75, 23)
        Me.cmdCnc.TabIndex = 10
        Me.cmdCnc.Text = "Cancelar"
        Me.cmdCnc.UseVisualStyleBackColor = True
        '
        'DlgCnx
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(211, 186)
        Me.Controls.Add(Me.cmdCnc)
        Me.Controls.Add(Me.cmdAcp)
        Me.Controls.Add(Me.txtPsw)
        Me.Controls.Add(Me.txtUsr)
        Me.Controls.Add(Me.lblPsw)
        Me.Controls.Add(Me.lblUsr)
        Me.Controls.Add(Me.chkTrusted)
        Me.Controls.Add(Me.txtBD)
        Me.Controls.Add(Me.txtSvr)
        Me.Controls.Add(Me.lblBD)
        Me.Controls.Add(Me.lblSvr)
        Me.Name = "DlgCnx"
        Me.Text = "Conexión"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSvr As System.Windows.Forms.Label
    Friend WithEvents lblBD As System.Windows.Forms.Label
    Friend WithEvents txtSvr As System.Windows.Forms.TextBox
    Friend WithEvents txtBD As System.Windows.Forms.TextBox
    Friend WithEvents chkTrusted As System.Windows.Forms.CheckBox
    Friend WithEvents lblUsr As System.Windows.Forms.Label
    Friend WithEvents lblPsw As System.Windows.Forms.Label
    Friend WithEvents txtUsr As System.Windows.Forms.TextBox
    Friend WithEvents txtPsw As System.Windows.Forms.TextBox
    Friend WithEvents cmdAcp As System.Windows.Forms.Button
    Friend WithEvents cmdCnc As System.Windows.Forms.Button
End Class
