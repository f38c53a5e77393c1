<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWeb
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
        Me.wbAll = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'wbAll
        '
        Me.wbAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbAll.Location = New System.Drawing.Point(0, 0)
        Me.wbAll.Name = "wbAll"
        Me.wbAll.Size = New System.Drawing.Size(784, 561)
        Me.wbAll.TabIndex = 0
        '
        'frmWeb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.wbAll)
        Me.Name = "frmWeb"
        Me.Text = "Bind Manager"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wbAll As System.Windows.Forms.WebBrowser
End Class
