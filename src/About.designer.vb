<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.TextBoxDescription = New System.Windows.Forms.TextBox()
        Me.LabelVer = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.LabelUnique = New System.Windows.Forms.Label()
        Me.LabelUID = New System.Windows.Forms.Label()
        Me.WebsiteLink = New System.Windows.Forms.LinkLabel()
        Me.FuckTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.TextBoxDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxDescription.Location = New System.Drawing.Point(141, 12)
        Me.TextBoxDescription.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TextBoxDescription.Multiline = True
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.ReadOnly = True
        Me.TextBoxDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxDescription.Size = New System.Drawing.Size(261, 163)
        Me.TextBoxDescription.TabIndex = 8
        Me.TextBoxDescription.TabStop = False
        Me.TextBoxDescription.Text = resources.GetString("TextBoxDescription.Text")
        '
        'LabelVer
        '
        Me.LabelVer.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelVer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelVer.Location = New System.Drawing.Point(142, 178)
        Me.LabelVer.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelVer.Name = "LabelVer"
        Me.LabelVer.Size = New System.Drawing.Size(44, 11)
        Me.LabelVer.TabIndex = 266
        Me.LabelVer.Text = "Version:"
        Me.LabelVer.UseCompatibleTextRendering = True
        '
        'LabelVersion
        '
        Me.LabelVersion.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelVersion.Location = New System.Drawing.Point(186, 178)
        Me.LabelVersion.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(20, 11)
        Me.LabelVersion.TabIndex = 266
        Me.LabelVersion.Text = "N/A"
        Me.LabelVersion.UseCompatibleTextRendering = True
        '
        'LabelUnique
        '
        Me.LabelUnique.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelUnique.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelUnique.Location = New System.Drawing.Point(13, 178)
        Me.LabelUnique.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelUnique.Name = "LabelUnique"
        Me.LabelUnique.Size = New System.Drawing.Size(25, 11)
        Me.LabelUnique.TabIndex = 266
        Me.LabelUnique.Text = "UID:"
        Me.LabelUnique.UseCompatibleTextRendering = True
        '
        'LabelUID
        '
        Me.LabelUID.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelUID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelUID.Location = New System.Drawing.Point(39, 178)
        Me.LabelUID.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelUID.Name = "LabelUID"
        Me.LabelUID.Size = New System.Drawing.Size(95, 11)
        Me.LabelUID.TabIndex = 266
        Me.LabelUID.Text = "not_defined"
        Me.LabelUID.UseCompatibleTextRendering = True
        '
        'WebsiteLink
        '
        Me.WebsiteLink.AutoSize = True
        Me.WebsiteLink.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.WebsiteLink.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.WebsiteLink.Location = New System.Drawing.Point(13, 165)
        Me.WebsiteLink.Name = "WebsiteLink"
        Me.WebsiteLink.Size = New System.Drawing.Size(120, 15)
        Me.WebsiteLink.TabIndex = 267
        Me.WebsiteLink.TabStop = True
        Me.WebsiteLink.Text = "PROBE-SITE.EXAMPLE"
        Me.WebsiteLink.UseCompatibleTextRendering = True
        Me.WebsiteLink.UseMnemonic = False
        '
        'FuckTip
        '
        Me.FuckTip.AutomaticDelay = 250
        Me.FuckTip.AutoPopDelay = 7500
        Me.FuckTip.InitialDelay = 1500
        Me.FuckTip.ReshowDelay = 500
        Me.FuckTip.UseAnimation = False
        Me.FuckTip.UseFading = False
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LogoPictureBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LogoPictureBox.Image = Global.BrireDex.My.Resources.Resources.about
        Me.LogoPictureBox.Location = New System.Drawing.Point(12, 12)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(120, 149)
        Me.LogoPictureBox.TabIndex = 1
        Me.LogoPictureBox.TabStop = False
        Me.LogoPictureBox.WaitOnLoad = True
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(414, 197)
        Me.Controls.Add(Me.WebsiteLink)
        Me.Controls.Add(Me.LabelUID)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.LabelUnique)
        Me.Controls.Add(Me.LabelVer)
        Me.Controls.Add(Me.TextBoxDescription)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "What is this shit about?"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Private WithEvents LabelVer As System.Windows.Forms.Label
    Private WithEvents LabelUnique As System.Windows.Forms.Label
    Friend WithEvents WebsiteLink As System.Windows.Forms.LinkLabel
    Public WithEvents FuckTip As System.Windows.Forms.ToolTip
    Public WithEvents TextBoxDescription As System.Windows.Forms.TextBox
    Public WithEvents LabelVersion As System.Windows.Forms.Label
    Public WithEvents LabelUID As System.Windows.Forms.Label

End Class
