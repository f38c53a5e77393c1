<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCBS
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
        Me.cbKey1 = New System.Windows.Forms.ComboBox()
        Me.cbCommands1 = New System.Windows.Forms.ComboBox()
        Me.cbCommands2 = New System.Windows.Forms.ComboBox()
        Me.cbCommands3 = New System.Windows.Forms.ComboBox()
        Me.cbCommands4 = New System.Windows.Forms.ComboBox()
        Me.btnAddToFile = New System.Windows.Forms.Button()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cbKey1
        '
        Me.cbKey1.FormattingEnabled = True
        Me.cbKey1.Location = New System.Drawing.Point(12, 12)
        Me.cbKey1.Name = "cbKey1"
        Me.cbKey1.Size = New System.Drawing.Size(260, 21)
        Me.cbKey1.TabIndex = 0
        Me.cbKey1.Text = "Select Key"
        '
        'cbCommands1
        '
        Me.cbCommands1.FormattingEnabled = True
        Me.cbCommands1.Location = New System.Drawing.Point(12, 42)
        Me.cbCommands1.Name = "cbCommands1"
        Me.cbCommands1.Size = New System.Drawing.Size(260, 21)
        Me.cbCommands1.TabIndex = 1
        Me.cbCommands1.Text = "Select Command"
        '
        'cbCommands2
        '
        Me.cbCommands2.FormattingEnabled = True
        Me.cbCommands2.Location = New System.Drawing.Point(12, 72)
        Me.cbCommands2.Name = "cbCommands2"
        Me.cbCommands2.Size = New System.Drawing.Size(260, 21)
        Me.cbCommands2.TabIndex = 2
        Me.cbCommands2.Text = "Select Command"
        '
        'cbCommands3
        '
        Me.cbCommands3.FormattingEnabled = True
        Me.cbCommands3.Location = New System.Drawing.Point(12, 102)
        Me.cbCommands3.Name = "cbCommands3"
        Me.cbCommands3.Size = New System.Drawing.Size(260, 21)
        Me.cbCommands3.TabIndex = 3
        Me.cbCommands3.Text = "Select Command"
        '
        'cbCommands4
        '
        Me.cbCommands4.FormattingEnabled = True
        Me.cbCommands4.Location = New System.Drawing.Point(12, 132)
        Me.cbCommands4.Name = "cbCommands4"
        Me.cbCommands4.Size = New System.Drawing.Size(260, 21)
        Me.cbCommands4.TabIndex = 4
        Me.cbCommands4.Text = "Select Command"
        '
        'btnAddToFile
        '
        Me.btnAddToFile.Location = New System.Drawing.Point(12, 162)
        Me.btnAddToFile.Name = "btnAddToFile"
        Me.btnAddToFile.Size = New System.Drawing.Size(127, 23)
        Me.btnAddToFile.TabIndex = 5
        Me.btnAddToFile.Text = "Add To File"
        Me.btnAddToFile.UseVisualStyleBackColor = True
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(145, 162)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(127, 23)
        Me.btnShow.TabIndex = 6
        Me.btnShow.Text = "Show"
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'frmCBS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 200)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.btnAddToFile)
        Me.Controls.Add(Me.cbCommands4)
        Me.Controls.Add(Me.cbCommands3)
        Me.Controls.Add(Me.cbCommands2)
        Me.Controls.Add(Me.cbCommands1)
        Me.Controls.Add(Me.cbKey1)
        Me.Name = "frmCBS"
        Me.Text = "Create Bind"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbKey1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCommands1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCommands2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCommands3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCommands4 As System.Windows.Forms.ComboBox
    Friend WithEvents btnAddToFile As System.Windows.Forms.Button
    Friend WithEvents btnShow As System.Windows.Forms.Button
End Class
