<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.lstFile = New System.Windows.Forms.ListBox()
        Me.lblFileLocation = New System.Windows.Forms.Label()
        Me.cbCommands5 = New System.Windows.Forms.ComboBox()
        Me.cbCommands6 = New System.Windows.Forms.ComboBox()
        Me.btnCreateBind = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnWebsite = New System.Windows.Forms.Button()
        Me.sfdFile = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'lstFile
        '
        Me.lstFile.FormattingEnabled = True
        Me.lstFile.Location = New System.Drawing.Point(12, 12)
        Me.lstFile.Name = "lstFile"
        Me.lstFile.Size = New System.Drawing.Size(460, 290)
        Me.lstFile.TabIndex = 0
        '
        'cbCommands5
        '
        Me.cbCommands5.FormattingEnabled = True
        Me.cbCommands5.Items.AddRange(New Object() {"exec", "echo", "connect", "password", "Custom..."})
        Me.cbCommands5.Location = New System.Drawing.Point(12, 312)
        Me.cbCommands5.Name = "cbCommands5"
        Me.cbCommands5.Size = New System.Drawing.Size(150, 21)
        Me.cbCommands5.TabIndex = 1
        Me.cbCommands5.Text = "Select Command"
        '
        'cbCommands6
        '
        Me.cbCommands6.FormattingEnabled = True
        Me.cbCommands6.Items.AddRange(New Object() {"exec", "echo", "connect", "password", "Custom..."})
        Me.cbCommands6.Location = New System.Drawing.Point(168, 312)
        Me.cbCommands6.Name = "cbCommands6"
        Me.cbCommands6.Size = New System.Drawing.Size(150, 21)
        Me.cbCommands6.TabIndex = 2
        Me.cbCommands6.Text = "Select Command"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(324, 311)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(71, 23)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(401, 311)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(71, 23)
        Me.btnShow.TabIndex = 4
        Me.btnShow.Text = "Show"
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'btnCreateBind
        '
        Me.btnCreateBind.Location = New System.Drawing.Point(12, 342)
        Me.btnCreateBind.Name = "btnCreateBind"
        Me.btnCreateBind.Size = New System.Drawing.Size(110, 23)
        Me.btnCreateBind.TabIndex = 5
        Me.btnCreateBind.Text = "Create Bind..."
        Me.btnCreateBind.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(324, 342)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(71, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnWebsite
        '
        Me.btnWebsite.Location = New System.Drawing.Point(401, 342)
        Me.btnWebsite.Name = "btnWebsite"
        Me.btnWebsite.Size = New System.Drawing.Size(71, 23)
        Me.btnWebsite.TabIndex = 7
        Me.btnWebsite.Text = "Website"
        Me.btnWebsite.UseVisualStyleBackColor = True
        '
        'sfdFile
        '
        Me.sfdFile.Filter = "Config files (*.cfg)|*.cfg"
        '
        'lblFileLocation
        '
        Me.lblFileLocation.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblFileLocation.Location = New System.Drawing.Point(0, 378)
        Me.lblFileLocation.Name = "lblFileLocation"
        Me.lblFileLocation.Size = New System.Drawing.Size(484, 23)
        Me.lblFileLocation.TabIndex = 8
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 401)
        Me.Controls.Add(Me.btnWebsite)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnCreateBind)
        Me.Controls.Add(Me.cbCommands6)
        Me.Controls.Add(Me.cbCommands5)
        Me.Controls.Add(Me.lstFile)
        Me.Controls.Add(Me.lblFileLocation)
        Me.Name = "frmMain"
        Me.Text = "Bind Manager"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstFile As System.Windows.Forms.ListBox
    Friend WithEvents lblFileLocation As System.Windows.Forms.Label
    Friend WithEvents cbCommands5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCommands6 As System.Windows.Forms.ComboBox
    Friend WithEvents btnCreateBind As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnWebsite As System.Windows.Forms.Button
    Friend WithEvents sfdFile As System.Windows.Forms.SaveFileDialog
End Class
