<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTextBox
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtBind = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtBind
        '
        Me.txtBind.Location = New System.Drawing.Point(12, 12)
        Me.txtBind.Name = "txtBind"
        Me.txtBind.Size = New System.Drawing.Size(460, 20)
        Me.txtBind.TabIndex = 0
        '
        'frmTextBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 44)
        Me.Controls.Add(Me.txtBind)
        Me.Name = "frmTextBox"
        Me.Text = "Bind"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBind As System.Windows.Forms.TextBox
End Class
