<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPerCtbAbr_Cmb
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
        Me.cmdCnx = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdCnx
        '
        Me.cmdCnx.Location = New System.Drawing.Point(12, 12)
        Me.cmdCnx.Name = "cmdCnx"
        Me.cmdCnx.Size = New System.Drawing.Size(75, 23)
        Me.cmdCnx.TabIndex = 0
        Me.cmdCnx.Text = "Conexión"
        Me.cmdCnx.UseVisualStyleBackColor = True
        '
        'frmPerCtbAbr_Cmb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 61)
        Me.Controls.Add(Me.cmdCnx)
        Me.Name = "frmPerCtbAbr_Cmb"
        Me.Text = "PerCtbAabr_Cmb"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdCnx As System.Windows.Forms.Button
End Class
