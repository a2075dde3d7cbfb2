<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ImageLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BMPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JPGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PainettaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GIFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EMFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WMFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ICOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TIFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PNGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShrinkToFitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnshrinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnythingToMKWSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChooseFromAndToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMKWSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutImakweesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Updater = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Red
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImageLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 434)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(761, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ImageLabel
        '
        Me.ImageLabel.Name = "ImageLabel"
        Me.ImageLabel.Size = New System.Drawing.Size(71, 17)
        Me.ImageLabel.Text = "Image Label"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Red
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ImageToolStripMenuItem, Me.ConvertToolStripMenuItem, Me.AboutMKWSToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem, Me.Updater})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(761, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveAsToolStripMenuItem, Me.SaveAsToolStripMenuItem1, Me.OpenToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save As "
        '
        'SaveAsToolStripMenuItem1
        '
        Me.SaveAsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BMPToolStripMenuItem, Me.JPGToolStripMenuItem, Me.PainettaToolStripMenuItem, Me.GIFToolStripMenuItem, Me.EMFToolStripMenuItem, Me.WMFToolStripMenuItem, Me.ICOToolStripMenuItem, Me.TIFFToolStripMenuItem, Me.PNGToolStripMenuItem})
        Me.SaveAsToolStripMenuItem1.Name = "SaveAsToolStripMenuItem1"
        Me.SaveAsToolStripMenuItem1.Size = New System.Drawing.Size(123, 22)
        Me.SaveAsToolStripMenuItem1.Text = "Save As..."
        '
        'BMPToolStripMenuItem
        '
        Me.BMPToolStripMenuItem.Name = "BMPToolStripMenuItem"
        Me.BMPToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.BMPToolStripMenuItem.Text = "BMP"
        '
        'JPGToolStripMenuItem
        '
        Me.JPGToolStripMenuItem.Name = "JPGToolStripMenuItem"
        Me.JPGToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.JPGToolStripMenuItem.Text = "JPG"
        '
        'PainettaToolStripMenuItem
        '
        Me.PainettaToolStripMenuItem.Name = "PainettaToolStripMenuItem"
        Me.PainettaToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.PainettaToolStripMenuItem.Text = "Painetta"
        '
        'GIFToolStripMenuItem
        '
        Me.GIFToolStripMenuItem.Name = "GIFToolStripMenuItem"
        Me.GIFToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.GIFToolStripMenuItem.Text = "GIF"
        '
        'EMFToolStripMenuItem
        '
        Me.EMFToolStripMenuItem.Name = "EMFToolStripMenuItem"
        Me.EMFToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.EMFToolStripMenuItem.Text = "EMF"
        '
        'WMFToolStripMenuItem
        '
        Me.WMFToolStripMenuItem.Name = "WMFToolStripMenuItem"
        Me.WMFToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.WMFToolStripMenuItem.Text = "WMF"
        '
        'ICOToolStripMenuItem
        '
        Me.ICOToolStripMenuItem.Name = "ICOToolStripMenuItem"
        Me.ICOToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.ICOToolStripMenuItem.Text = "ICO"
        '
        'TIFFToolStripMenuItem
        '
        Me.TIFFToolStripMenuItem.Name = "TIFFToolStripMenuItem"
        Me.TIFFToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.TIFFToolStripMenuItem.Text = "TIFF"
        '
        'PNGToolStripMenuItem
        '
        Me.PNGToolStripMenuItem.Name = "PNGToolStripMenuItem"
        Me.PNGToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.PNGToolStripMenuItem.Text = "PNG"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'ImageToolStripMenuItem
        '
        Me.ImageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlankToolStripMenuItem, Me.OpenToolStripMenuItem1, Me.ShrinkToFitToolStripMenuItem, Me.UnshrinkToolStripMenuItem})
        Me.ImageToolStripMenuItem.Name = "ImageToolStripMenuItem"
        Me.ImageToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.ImageToolStripMenuItem.Text = "Image"
        '
        'BlankToolStripMenuItem
        '
        Me.BlankToolStripMenuItem.Name = "BlankToolStripMenuItem"
        Me.BlankToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.BlankToolStripMenuItem.Text = "Blank"
        '
        'OpenToolStripMenuItem1
        '
        Me.OpenToolStripMenuItem1.Name = "OpenToolStripMenuItem1"
        Me.OpenToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.OpenToolStripMenuItem1.Text = "Open..."
        '
        'ShrinkToFitToolStripMenuItem
        '
        Me.ShrinkToFitToolStripMenuItem.Name = "ShrinkToFitToolStripMenuItem"
        Me.ShrinkToFitToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ShrinkToFitToolStripMenuItem.Text = "Shrink To Fit"
        '
        'UnshrinkToolStripMenuItem
        '
        Me.UnshrinkToolStripMenuItem.Name = "UnshrinkToolStripMenuItem"
        Me.UnshrinkToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.UnshrinkToolStripMenuItem.Text = "Unshrink"
        '
        'ConvertToolStripMenuItem
        '
        Me.ConvertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnythingToMKWSToolStripMenuItem, Me.ChooseFromAndToToolStripMenuItem})
        Me.ConvertToolStripMenuItem.Name = "ConvertToolStripMenuItem"
        Me.ConvertToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ConvertToolStripMenuItem.Text = "Convert"
        '
        'AnythingToMKWSToolStripMenuItem
        '
        Me.AnythingToMKWSToolStripMenuItem.Name = "AnythingToMKWSToolStripMenuItem"
        Me.AnythingToMKWSToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.AnythingToMKWSToolStripMenuItem.Text = "Image To MKWS"
        '
        'ChooseFromAndToToolStripMenuItem
        '
        Me.ChooseFromAndToToolStripMenuItem.Name = "ChooseFromAndToToolStripMenuItem"
        Me.ChooseFromAndToToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChooseFromAndToToolStripMenuItem.Text = "Choose From and To ..."
        '
        'AboutMKWSToolStripMenuItem
        '
        Me.AboutMKWSToolStripMenuItem.Name = "AboutMKWSToolStripMenuItem"
        Me.AboutMKWSToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.AboutMKWSToolStripMenuItem.Text = "About MKWS"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.ToolStripSeparator2, Me.AboutImakweesToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(159, 6)
        '
        'AboutImakweesToolStripMenuItem
        '
        Me.AboutImakweesToolStripMenuItem.Name = "AboutImakweesToolStripMenuItem"
        Me.AboutImakweesToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AboutImakweesToolStripMenuItem.Text = "About Imakwees"
        '
        'Updater
        '
        Me.Updater.ForeColor = System.Drawing.Color.AliceBlue
        Me.Updater.Name = "Updater"
        Me.Updater.Size = New System.Drawing.Size(104, 15)
        Me.Updater.Text = "Check for Updates"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.ErrorImage = My.Resources.Resources.imakwees
        Me.PictureBox1.Image = My.Resources.Resources.imakwees
        Me.PictureBox1.InitialImage = My.Resources.Resources.imakwees
        Me.PictureBox1.Location = New System.Drawing.Point(0, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(761, 410)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(761, 456)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "AlviTec"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMKWSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BMPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JPGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PainettaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GIFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EMFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WMFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ICOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TIFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PNGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnythingToMKWSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChooseFromAndToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutImakweesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShrinkToFitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnshrinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Updater As System.Windows.Forms.ToolStripStatusLabel

End Class
