<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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
        Me.IStyleFitCheckBox = New System.Windows.Forms.CheckBox()
        Me.CIStyleFitCheckBox = New System.Windows.Forms.CheckBox()
        Me.StatusCheckBox = New System.Windows.Forms.CheckBox()
        Me.UpdaterCheckBox = New System.Windows.Forms.CheckBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'IStyleFitCheckBox
        '
        Me.IStyleFitCheckBox.AutoSize = True
        Me.IStyleFitCheckBox.Location = New System.Drawing.Point(12, 12)
        Me.IStyleFitCheckBox.Name = "IStyleFitCheckBox"
        Me.IStyleFitCheckBox.Size = New System.Drawing.Size(232, 17)
        Me.IStyleFitCheckBox.TabIndex = 0
        Me.IStyleFitCheckBox.Text = "Shrink images to fit in the main window"
        Me.IStyleFitCheckBox.UseVisualStyleBackColor = True
        '
        'CIStyleFitCheckBox
        '
        Me.CIStyleFitCheckBox.AutoSize = True
        Me.CIStyleFitCheckBox.Location = New System.Drawing.Point(12, 35)
        Me.CIStyleFitCheckBox.Name = "CIStyleFitCheckBox"
        Me.CIStyleFitCheckBox.Size = New System.Drawing.Size(232, 17)
        Me.CIStyleFitCheckBox.TabIndex = 1
        Me.CIStyleFitCheckBox.Text = "Shrink images to fit in the Convertor"
        Me.CIStyleFitCheckBox.UseVisualStyleBackColor = True
        '
        'StatusCheckBox
        '
        Me.StatusCheckBox.AutoSize = True
        Me.StatusCheckBox.Location = New System.Drawing.Point(12, 58)
        Me.StatusCheckBox.Name = "StatusCheckBox"
        Me.StatusCheckBox.Size = New System.Drawing.Size(232, 17)
        Me.StatusCheckBox.TabIndex = 2
        Me.StatusCheckBox.Text = "Show the status bar"
        Me.StatusCheckBox.UseVisualStyleBackColor = True
        '
        'UpdaterCheckBox
        '
        Me.UpdaterCheckBox.AutoSize = True
        Me.UpdaterCheckBox.Location = New System.Drawing.Point(12, 81)
        Me.UpdaterCheckBox.Name = "UpdaterCheckBox"
        Me.UpdaterCheckBox.Size = New System.Drawing.Size(232, 17)
        Me.UpdaterCheckBox.TabIndex = 3
        Me.UpdaterCheckBox.Text = "Show ""Check for Updates"""
        Me.UpdaterCheckBox.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(169, 110)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 4
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 145)
        Me.Controls.Add(Me.IStyleFitCheckBox)
        Me.Controls.Add(Me.CIStyleFitCheckBox)
        Me.Controls.Add(Me.StatusCheckBox)
        Me.Controls.Add(Me.UpdaterCheckBox)
        Me.Controls.Add(Me.SaveButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Settings"
        Me.Text = "Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IStyleFitCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CIStyleFitCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StatusCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UpdaterCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
End Class
