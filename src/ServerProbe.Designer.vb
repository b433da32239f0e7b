<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ServerProbe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = _
        New System.ComponentModel.ComponentResourceManager(GetType(ServerProbe))
        Me.H2DS_status = New System.Windows.Forms.TextBox()
        Me.HLDS_status = New System.Windows.Forms.TextBox()
        Me.B2SV_status = New System.Windows.Forms.TextBox()
        Me.B2SV_Bot_status = New System.Windows.Forms.TextBox()
        Me.HLDS_Bot_status = New System.Windows.Forms.TextBox()
        Me.H2DS_Bot_status = New System.Windows.Forms.TextBox()
        Me.B2SV_Max_status = New System.Windows.Forms.TextBox()
        Me.HLDS_Max_status = New System.Windows.Forms.TextBox()
        Me.H2DS_Max_status = New System.Windows.Forms.TextBox()
        Me.HLDS_map = New System.Windows.Forms.TextBox()
        Me.F22L_status = New System.Windows.Forms.TextBox()
        Me.F22L_Bot_status = New System.Windows.Forms.TextBox()
        Me.F22L_Max_status = New System.Windows.Forms.TextBox()
        Me.H2DS_map = New System.Windows.Forms.TextBox()
        Me.B2SV_map = New System.Windows.Forms.TextBox()
        Me.F22L_map = New System.Windows.Forms.TextBox()
        Me.HLDS_mon = New System.Windows.Forms.CheckBox()
        Me.Snd_Rcv_title = New System.Windows.Forms.Label()
        Me.Start_Exec_Btn = New System.Windows.Forms.Button()
        Me.Server_IPadress = New System.Windows.Forms.TextBox()
        Me.H2DS_Label = New System.Windows.Forms.Label()
        Me.HLDS_Label = New System.Windows.Forms.Label()
        Me.B2SV_Label = New System.Windows.Forms.Label()
        Me.Hide_Exec = New System.Windows.Forms.Button()
        Me.UberTimer = New System.Windows.Forms.Timer(Me.components)
        Me.NotifuckIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.FuckTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.F22L_Label = New System.Windows.Forms.Label()
        Me.HLDS_catch = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HLDS_thold = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OnlineCount = New System.Windows.Forms.TextBox()
        Me.AboutBtn = New System.Windows.Forms.Button()
        Me.H2DS_mon = New System.Windows.Forms.CheckBox()
        Me.B2SV_mon = New System.Windows.Forms.CheckBox()
        Me.F22L_mon = New System.Windows.Forms.CheckBox()
        Me.ProgBob = New System.Windows.Forms.ProgressBar()
        Me.ProgBobTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.HLDS_thold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'H2DS_status
        '
        Me.H2DS_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.H2DS_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.H2DS_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H2DS_status.CausesValidation = False
        Me.H2DS_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.H2DS_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H2DS_status.ForeColor = System.Drawing.Color.DarkRed
        Me.H2DS_status.Location = New System.Drawing.Point(51, 55)
        Me.H2DS_status.MaxLength = 2
        Me.H2DS_status.Multiline = True
        Me.H2DS_status.Name = "H2DS_status"
        Me.H2DS_status.ReadOnly = True
        Me.H2DS_status.Size = New System.Drawing.Size(16, 16)
        Me.H2DS_status.TabIndex = 255
        Me.H2DS_status.TabStop = False
        Me.H2DS_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.H2DS_status.WordWrap = False
        '
        'HLDS_status
        '
        Me.HLDS_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.HLDS_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.HLDS_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HLDS_status.CausesValidation = False
        Me.HLDS_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.HLDS_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HLDS_status.ForeColor = System.Drawing.Color.DarkRed
        Me.HLDS_status.Location = New System.Drawing.Point(51, 31)
        Me.HLDS_status.MaxLength = 2
        Me.HLDS_status.Multiline = True
        Me.HLDS_status.Name = "HLDS_status"
        Me.HLDS_status.ReadOnly = True
        Me.HLDS_status.Size = New System.Drawing.Size(16, 16)
        Me.HLDS_status.TabIndex = 255
        Me.HLDS_status.TabStop = False
        Me.HLDS_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HLDS_status.WordWrap = False
        '
        'B2SV_status
        '
        Me.B2SV_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.B2SV_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.B2SV_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2SV_status.CausesValidation = False
        Me.B2SV_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.B2SV_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.B2SV_status.ForeColor = System.Drawing.Color.DarkRed
        Me.B2SV_status.Location = New System.Drawing.Point(51, 79)
        Me.B2SV_status.MaxLength = 2
        Me.B2SV_status.Multiline = True
        Me.B2SV_status.Name = "B2SV_status"
        Me.B2SV_status.ReadOnly = True
        Me.B2SV_status.Size = New System.Drawing.Size(16, 16)
        Me.B2SV_status.TabIndex = 255
        Me.B2SV_status.TabStop = False
        Me.B2SV_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.B2SV_status.WordWrap = False
        '
        'B2SV_Bot_status
        '
        Me.B2SV_Bot_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.B2SV_Bot_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.B2SV_Bot_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2SV_Bot_status.CausesValidation = False
        Me.B2SV_Bot_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.B2SV_Bot_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.B2SV_Bot_status.ForeColor = System.Drawing.Color.Black
        Me.B2SV_Bot_status.Location = New System.Drawing.Point(73, 79)
        Me.B2SV_Bot_status.MaxLength = 2
        Me.B2SV_Bot_status.Multiline = True
        Me.B2SV_Bot_status.Name = "B2SV_Bot_status"
        Me.B2SV_Bot_status.ReadOnly = True
        Me.B2SV_Bot_status.Size = New System.Drawing.Size(16, 16)
        Me.B2SV_Bot_status.TabIndex = 255
        Me.B2SV_Bot_status.TabStop = False
        Me.B2SV_Bot_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.B2SV_Bot_status.WordWrap = False
        '
        'HLDS_Bot_status
        '
        Me.HLDS_Bot_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.HLDS_Bot_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.HLDS_Bot_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HLDS_Bot_status.CausesValidation = False
        Me.HLDS_Bot_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.HLDS_Bot_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HLDS_Bot_status.ForeColor = System.Drawing.Color.Black
        Me.HLDS_Bot_status.Location = New System.Drawing.Point(73, 31)
        Me.HLDS_Bot_status.MaxLength = 2
        Me.HLDS_Bot_status.Multiline = True
        Me.HLDS_Bot_status.Name = "HLDS_Bot_status"
        Me.HLDS_Bot_status.ReadOnly = True
        Me.HLDS_Bot_status.Size = New System.Drawing.Size(16, 16)
        Me.HLDS_Bot_status.TabIndex = 255
        Me.HLDS_Bot_status.TabStop = False
        Me.HLDS_Bot_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HLDS_Bot_status.WordWrap = False
        '
        'H2DS_Bot_status
        '
        Me.H2DS_Bot_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.H2DS_Bot_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.H2DS_Bot_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H2DS_Bot_status.CausesValidation = False
        Me.H2DS_Bot_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.H2DS_Bot_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H2DS_Bot_status.ForeColor = System.Drawing.Color.Black
        Me.H2DS_Bot_status.Location = New System.Drawing.Point(73, 55)
        Me.H2DS_Bot_status.MaxLength = 2
        Me.H2DS_Bot_status.Multiline = True
        Me.H2DS_Bot_status.Name = "H2DS_Bot_status"
        Me.H2DS_Bot_status.ReadOnly = True
        Me.H2DS_Bot_status.Size = New System.Drawing.Size(16, 16)
        Me.H2DS_Bot_status.TabIndex = 255
        Me.H2DS_Bot_status.TabStop = False
        Me.H2DS_Bot_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.H2DS_Bot_status.WordWrap = False
        '
        'B2SV_Max_status
        '
        Me.B2SV_Max_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.B2SV_Max_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.B2SV_Max_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2SV_Max_status.CausesValidation = False
        Me.B2SV_Max_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.B2SV_Max_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.B2SV_Max_status.ForeColor = System.Drawing.Color.Black
        Me.B2SV_Max_status.Location = New System.Drawing.Point(95, 79)
        Me.B2SV_Max_status.MaxLength = 2
        Me.B2SV_Max_status.Multiline = True
        Me.B2SV_Max_status.Name = "B2SV_Max_status"
        Me.B2SV_Max_status.ReadOnly = True
        Me.B2SV_Max_status.Size = New System.Drawing.Size(16, 16)
        Me.B2SV_Max_status.TabIndex = 255
        Me.B2SV_Max_status.TabStop = False
        Me.B2SV_Max_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.B2SV_Max_status.WordWrap = False
        '
        'HLDS_Max_status
        '
        Me.HLDS_Max_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.HLDS_Max_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.HLDS_Max_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HLDS_Max_status.CausesValidation = False
        Me.HLDS_Max_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.HLDS_Max_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HLDS_Max_status.ForeColor = System.Drawing.Color.Black
        Me.HLDS_Max_status.Location = New System.Drawing.Point(95, 31)
        Me.HLDS_Max_status.MaxLength = 2
        Me.HLDS_Max_status.Multiline = True
        Me.HLDS_Max_status.Name = "HLDS_Max_status"
        Me.HLDS_Max_status.ReadOnly = True
        Me.HLDS_Max_status.Size = New System.Drawing.Size(16, 16)
        Me.HLDS_Max_status.TabIndex = 255
        Me.HLDS_Max_status.TabStop = False
        Me.HLDS_Max_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HLDS_Max_status.WordWrap = False
        '
        'H2DS_Max_status
        '
        Me.H2DS_Max_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.H2DS_Max_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.H2DS_Max_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H2DS_Max_status.CausesValidation = False
        Me.H2DS_Max_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.H2DS_Max_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H2DS_Max_status.ForeColor = System.Drawing.Color.Black
        Me.H2DS_Max_status.Location = New System.Drawing.Point(95, 55)
        Me.H2DS_Max_status.MaxLength = 2
        Me.H2DS_Max_status.Multiline = True
        Me.H2DS_Max_status.Name = "H2DS_Max_status"
        Me.H2DS_Max_status.ReadOnly = True
        Me.H2DS_Max_status.Size = New System.Drawing.Size(16, 16)
        Me.H2DS_Max_status.TabIndex = 255
        Me.H2DS_Max_status.TabStop = False
        Me.H2DS_Max_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.H2DS_Max_status.WordWrap = False
        '
        'HLDS_map
        '
        Me.HLDS_map.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.HLDS_map.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.HLDS_map.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HLDS_map.CausesValidation = False
        Me.HLDS_map.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.HLDS_map.Cursor = System.Windows.Forms.Cursors.Default
        Me.HLDS_map.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HLDS_map.ForeColor = System.Drawing.Color.Black
        Me.HLDS_map.Location = New System.Drawing.Point(117, 31)
        Me.HLDS_map.MaxLength = 14
        Me.HLDS_map.Multiline = True
        Me.HLDS_map.Name = "HLDS_map"
        Me.HLDS_map.ReadOnly = True
        Me.HLDS_map.ShortcutsEnabled = False
        Me.HLDS_map.Size = New System.Drawing.Size(78, 16)
        Me.HLDS_map.TabIndex = 255
        Me.HLDS_map.TabStop = False
        Me.HLDS_map.WordWrap = False
        '
        'F22L_status
        '
        Me.F22L_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.F22L_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.F22L_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F22L_status.CausesValidation = False
        Me.F22L_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.F22L_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.F22L_status.ForeColor = System.Drawing.Color.DarkRed
        Me.F22L_status.Location = New System.Drawing.Point(51, 103)
        Me.F22L_status.MaxLength = 2
        Me.F22L_status.Multiline = True
        Me.F22L_status.Name = "F22L_status"
        Me.F22L_status.ReadOnly = True
        Me.F22L_status.Size = New System.Drawing.Size(16, 16)
        Me.F22L_status.TabIndex = 255
        Me.F22L_status.TabStop = False
        Me.F22L_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F22L_status.WordWrap = False
        '
        'F22L_Bot_status
        '
        Me.F22L_Bot_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.F22L_Bot_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.F22L_Bot_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F22L_Bot_status.CausesValidation = False
        Me.F22L_Bot_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.F22L_Bot_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.F22L_Bot_status.ForeColor = System.Drawing.Color.Black
        Me.F22L_Bot_status.Location = New System.Drawing.Point(73, 103)
        Me.F22L_Bot_status.MaxLength = 2
        Me.F22L_Bot_status.Multiline = True
        Me.F22L_Bot_status.Name = "F22L_Bot_status"
        Me.F22L_Bot_status.ReadOnly = True
        Me.F22L_Bot_status.Size = New System.Drawing.Size(16, 16)
        Me.F22L_Bot_status.TabIndex = 255
        Me.F22L_Bot_status.TabStop = False
        Me.F22L_Bot_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F22L_Bot_status.WordWrap = False
        '
        'F22L_Max_status
        '
        Me.F22L_Max_status.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.F22L_Max_status.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.F22L_Max_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F22L_Max_status.CausesValidation = False
        Me.F22L_Max_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.F22L_Max_status.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.F22L_Max_status.ForeColor = System.Drawing.Color.Black
        Me.F22L_Max_status.Location = New System.Drawing.Point(95, 103)
        Me.F22L_Max_status.MaxLength = 2
        Me.F22L_Max_status.Multiline = True
        Me.F22L_Max_status.Name = "F22L_Max_status"
        Me.F22L_Max_status.ReadOnly = True
        Me.F22L_Max_status.Size = New System.Drawing.Size(16, 16)
        Me.F22L_Max_status.TabIndex = 255
        Me.F22L_Max_status.TabStop = False
        Me.F22L_Max_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.F22L_Max_status.WordWrap = False
        '
        'H2DS_map
        '
        Me.H2DS_map.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.H2DS_map.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.H2DS_map.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H2DS_map.CausesValidation = False
        Me.H2DS_map.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.H2DS_map.Cursor = System.Windows.Forms.Cursors.Default
        Me.H2DS_map.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H2DS_map.ForeColor = System.Drawing.Color.Black
        Me.H2DS_map.Location = New System.Drawing.Point(117, 55)
        Me.H2DS_map.MaxLength = 14
        Me.H2DS_map.Multiline = True
        Me.H2DS_map.Name = "H2DS_map"
        Me.H2DS_map.ReadOnly = True
        Me.H2DS_map.ShortcutsEnabled = False
        Me.H2DS_map.Size = New System.Drawing.Size(78, 16)
        Me.H2DS_map.TabIndex = 255
        Me.H2DS_map.TabStop = False
        Me.H2DS_map.WordWrap = False
        '
        'B2SV_map
        '
        Me.B2SV_map.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.B2SV_map.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.B2SV_map.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2SV_map.CausesValidation = False
        Me.B2SV_map.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.B2SV_map.Cursor = System.Windows.Forms.Cursors.Default
        Me.B2SV_map.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.B2SV_map.ForeColor = System.Drawing.Color.Black
        Me.B2SV_map.Location = New System.Drawing.Point(117, 79)
        Me.B2SV_map.MaxLength = 14
        Me.B2SV_map.Multiline = True
        Me.B2SV_map.Name = "B2SV_map"
        Me.B2SV_map.ReadOnly = True
        Me.B2SV_map.ShortcutsEnabled = False
        Me.B2SV_map.Size = New System.Drawing.Size(78, 16)
        Me.B2SV_map.TabIndex = 255
        Me.B2SV_map.TabStop = False
        Me.B2SV_map.WordWrap = False
        '
        'F22L_map
        '
        Me.F22L_map.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.F22L_map.BackColor = System.Drawing.SystemColors.Control
        Me.F22L_map.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F22L_map.CausesValidation = False
        Me.F22L_map.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.F22L_map.Cursor = System.Windows.Forms.Cursors.Default
        Me.F22L_map.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.F22L_map.ForeColor = System.Drawing.Color.Black
        Me.F22L_map.Location = New System.Drawing.Point(117, 103)
        Me.F22L_map.MaxLength = 14
        Me.F22L_map.Multiline = True
        Me.F22L_map.Name = "F22L_map"
        Me.F22L_map.ReadOnly = True
        Me.F22L_map.ShortcutsEnabled = False
        Me.F22L_map.Size = New System.Drawing.Size(78, 16)
        Me.F22L_map.TabIndex = 255
        Me.F22L_map.TabStop = False
        Me.F22L_map.WordWrap = False
        '
        'HLDS_mon
        '
        Me.HLDS_mon.AutoSize = True
        Me.HLDS_mon.Checked = True
        Me.HLDS_mon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HLDS_mon.Location = New System.Drawing.Point(204, 33)
        Me.HLDS_mon.Margin = New System.Windows.Forms.Padding(5)
        Me.HLDS_mon.Name = "HLDS_mon"
        Me.HLDS_mon.Size = New System.Drawing.Size(15, 14)
        Me.HLDS_mon.TabIndex = 268
        Me.HLDS_mon.UseCompatibleTextRendering = True
        Me.HLDS_mon.UseVisualStyleBackColor = True
        '
        'Snd_Rcv_title
        '
        Me.Snd_Rcv_title.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Snd_Rcv_title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Snd_Rcv_title.Location = New System.Drawing.Point(20, 15)
        Me.Snd_Rcv_title.Margin = New System.Windows.Forms.Padding(0)
        Me.Snd_Rcv_title.Name = "Snd_Rcv_title"
        Me.Snd_Rcv_title.Size = New System.Drawing.Size(133, 15)
        Me.Snd_Rcv_title.TabIndex = 4
        Me.Snd_Rcv_title.Text = "Game / Plr / Bot / Max / Map:"
        Me.Snd_Rcv_title.UseCompatibleTextRendering = True
        '
        'Start_Exec_Btn
        '
        Me.Start_Exec_Btn.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Start_Exec_Btn.Location = New System.Drawing.Point(34, 13)
        Me.Start_Exec_Btn.Name = "Start_Exec_Btn"
        Me.Start_Exec_Btn.Size = New System.Drawing.Size(58, 18)
        Me.Start_Exec_Btn.TabIndex = 0
        Me.Start_Exec_Btn.Text = "START"
        Me.Start_Exec_Btn.UseCompatibleTextRendering = True
        Me.Start_Exec_Btn.UseVisualStyleBackColor = True
        '
        'Server_IPadress
        '
        Me.Server_IPadress.AccessibleRole = System.Windows.Forms.AccessibleRole.IpAddress
        Me.Server_IPadress.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.Server_IPadress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Server_IPadress.CausesValidation = False
        Me.Server_IPadress.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Server_IPadress.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Server_IPadress.ForeColor = System.Drawing.Color.Black
        Me.Server_IPadress.Location = New System.Drawing.Point(99, 14)
        Me.Server_IPadress.MaxLength = 15
        Me.Server_IPadress.Multiline = True
        Me.Server_IPadress.Name = "Server_IPadress"
        Me.Server_IPadress.ReadOnly = True
        Me.Server_IPadress.Size = New System.Drawing.Size(78, 16)
        Me.Server_IPadress.TabIndex = 257
        Me.Server_IPadress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Server_IPadress.WordWrap = False
        '
        'H2DS_Label
        '
        Me.H2DS_Label.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H2DS_Label.ForeColor = System.Drawing.Color.Black
        Me.H2DS_Label.Location = New System.Drawing.Point(18, 57)
        Me.H2DS_Label.Margin = New System.Windows.Forms.Padding(0)
        Me.H2DS_Label.Name = "H2DS_Label"
        Me.H2DS_Label.Size = New System.Drawing.Size(30, 11)
        Me.H2DS_Label.TabIndex = 264
        Me.H2DS_Label.Text = "H2DS"
        Me.H2DS_Label.UseCompatibleTextRendering = True
        '
        'HLDS_Label
        '
        Me.HLDS_Label.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HLDS_Label.ForeColor = System.Drawing.Color.Black
        Me.HLDS_Label.Location = New System.Drawing.Point(18, 33)
        Me.HLDS_Label.Margin = New System.Windows.Forms.Padding(0)
        Me.HLDS_Label.Name = "HLDS_Label"
        Me.HLDS_Label.Size = New System.Drawing.Size(30, 11)
        Me.HLDS_Label.TabIndex = 265
        Me.HLDS_Label.Text = "HLDS"
        Me.HLDS_Label.UseCompatibleTextRendering = True
        '
        'B2SV_Label
        '
        Me.B2SV_Label.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.B2SV_Label.ForeColor = System.Drawing.Color.Black
        Me.B2SV_Label.Location = New System.Drawing.Point(18, 81)
        Me.B2SV_Label.Margin = New System.Windows.Forms.Padding(0)
        Me.B2SV_Label.Name = "B2SV_Label"
        Me.B2SV_Label.Size = New System.Drawing.Size(30, 11)
        Me.B2SV_Label.TabIndex = 266
        Me.B2SV_Label.Text = "B2SV"
        Me.B2SV_Label.UseCompatibleTextRendering = True
        '
        'Hide_Exec
        '
        Me.Hide_Exec.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Hide_Exec.Location = New System.Drawing.Point(98, 122)
        Me.Hide_Exec.Margin = New System.Windows.Forms.Padding(6)
        Me.Hide_Exec.Name = "Hide_Exec"
        Me.Hide_Exec.Size = New System.Drawing.Size(58, 18)
        Me.Hide_Exec.TabIndex = 267
        Me.Hide_Exec.Text = "HIDE"
        Me.Hide_Exec.UseCompatibleTextRendering = True
        Me.Hide_Exec.UseVisualStyleBackColor = True
        '
        'UberTimer
        '
        Me.UberTimer.Interval = 2000
        '
        'NotifuckIcon
        '
        Me.NotifuckIcon.Icon = CType(resources.GetObject("NotifuckIcon.Icon"), System.Drawing.Icon)
        Me.NotifuckIcon.Text = "Elnorel's Network - Game Server Probe"
        '
        'FuckTip
        '
        Me.FuckTip.AutomaticDelay = 250
        Me.FuckTip.AutoPopDelay = 12000
        Me.FuckTip.InitialDelay = 300
        Me.FuckTip.ReshowDelay = 250
        Me.FuckTip.ShowAlways = True
        Me.FuckTip.UseAnimation = False
        Me.FuckTip.UseFading = False
        '
        'F22L_Label
        '
        Me.F22L_Label.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.F22L_Label.ForeColor = System.Drawing.Color.Black
        Me.F22L_Label.Location = New System.Drawing.Point(18, 105)
        Me.F22L_Label.Margin = New System.Windows.Forms.Padding(0)
        Me.F22L_Label.Name = "F22L_Label"
        Me.F22L_Label.Size = New System.Drawing.Size(30, 11)
        Me.F22L_Label.TabIndex = 266
        Me.F22L_Label.Text = "F22L"
        Me.F22L_Label.UseCompatibleTextRendering = True
        '
        'HLDS_catch
        '
        Me.HLDS_catch.AccessibleRole = System.Windows.Forms.AccessibleRole.Alert
        Me.HLDS_catch.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.HLDS_catch.Checked = True
        Me.HLDS_catch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HLDS_catch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HLDS_catch.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HLDS_catch.ForeColor = System.Drawing.Color.Black
        Me.HLDS_catch.Location = New System.Drawing.Point(11, 19)
        Me.HLDS_catch.Margin = New System.Windows.Forms.Padding(8)
        Me.HLDS_catch.Name = "HLDS_catch"
        Me.HLDS_catch.Size = New System.Drawing.Size(12, 12)
        Me.HLDS_catch.TabIndex = 255
        Me.HLDS_catch.TabStop = False
        Me.HLDS_catch.UseCompatibleTextRendering = True
        Me.HLDS_catch.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HLDS_thold)
        Me.GroupBox1.Controls.Add(Me.Hide_Exec)
        Me.GroupBox1.Controls.Add(Me.HLDS_catch)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(226, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(169, 165)
        Me.GroupBox1.TabIndex = 240
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "WatchDog Task Manager"
        '
        'HLDS_thold
        '
        Me.HLDS_thold.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.HLDS_thold.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HLDS_thold.InterceptArrowKeys = False
        Me.HLDS_thold.Location = New System.Drawing.Point(35, 18)
        Me.HLDS_thold.Margin = New System.Windows.Forms.Padding(4)
        Me.HLDS_thold.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.HLDS_thold.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.HLDS_thold.Name = "HLDS_thold"
        Me.HLDS_thold.Size = New System.Drawing.Size(27, 14)
        Me.HLDS_thold.TabIndex = 269
        Me.HLDS_thold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HLDS_thold.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ProgBob)
        Me.GroupBox2.Controls.Add(Me.OnlineCount)
        Me.GroupBox2.Controls.Add(Me.AboutBtn)
        Me.GroupBox2.Controls.Add(Me.Start_Exec_Btn)
        Me.GroupBox2.Controls.Add(Me.Server_IPadress)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(210, 55)
        Me.GroupBox2.TabIndex = 266
        Me.GroupBox2.TabStop = False
        '
        'OnlineCount
        '
        Me.OnlineCount.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.OnlineCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.OnlineCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OnlineCount.CausesValidation = False
        Me.OnlineCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.OnlineCount.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OnlineCount.ForeColor = System.Drawing.Color.Black
        Me.OnlineCount.Location = New System.Drawing.Point(185, 14)
        Me.OnlineCount.MaxLength = 2
        Me.OnlineCount.Multiline = True
        Me.OnlineCount.Name = "OnlineCount"
        Me.OnlineCount.ReadOnly = True
        Me.OnlineCount.Size = New System.Drawing.Size(16, 16)
        Me.OnlineCount.TabIndex = 272
        Me.OnlineCount.TabStop = False
        Me.OnlineCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OnlineCount.WordWrap = False
        '
        'AboutBtn
        '
        Me.AboutBtn.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AboutBtn.Location = New System.Drawing.Point(9, 13)
        Me.AboutBtn.Name = "AboutBtn"
        Me.AboutBtn.Size = New System.Drawing.Size(18, 18)
        Me.AboutBtn.TabIndex = 268
        Me.AboutBtn.Text = "?"
        Me.AboutBtn.UseCompatibleTextRendering = True
        Me.AboutBtn.UseVisualStyleBackColor = True
        '
        'H2DS_mon
        '
        Me.H2DS_mon.AutoSize = True
        Me.H2DS_mon.Checked = True
        Me.H2DS_mon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.H2DS_mon.Location = New System.Drawing.Point(204, 57)
        Me.H2DS_mon.Margin = New System.Windows.Forms.Padding(5)
        Me.H2DS_mon.Name = "H2DS_mon"
        Me.H2DS_mon.Size = New System.Drawing.Size(15, 14)
        Me.H2DS_mon.TabIndex = 269
        Me.H2DS_mon.UseCompatibleTextRendering = True
        Me.H2DS_mon.UseVisualStyleBackColor = True
        '
        'B2SV_mon
        '
        Me.B2SV_mon.AutoSize = True
        Me.B2SV_mon.Checked = True
        Me.B2SV_mon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.B2SV_mon.Location = New System.Drawing.Point(204, 81)
        Me.B2SV_mon.Margin = New System.Windows.Forms.Padding(5)
        Me.B2SV_mon.Name = "B2SV_mon"
        Me.B2SV_mon.Size = New System.Drawing.Size(15, 14)
        Me.B2SV_mon.TabIndex = 270
        Me.B2SV_mon.UseCompatibleTextRendering = True
        Me.B2SV_mon.UseVisualStyleBackColor = True
        '
        'F22L_mon
        '
        Me.F22L_mon.AutoSize = True
        Me.F22L_mon.Checked = True
        Me.F22L_mon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.F22L_mon.Location = New System.Drawing.Point(204, 105)
        Me.F22L_mon.Margin = New System.Windows.Forms.Padding(5)
        Me.F22L_mon.Name = "F22L_mon"
        Me.F22L_mon.Size = New System.Drawing.Size(15, 14)
        Me.F22L_mon.TabIndex = 271
        Me.F22L_mon.UseCompatibleTextRendering = True
        Me.F22L_mon.UseVisualStyleBackColor = True
        '
        'ProgBob
        '
        Me.ProgBob.ForeColor = System.Drawing.Color.Gray
        Me.ProgBob.Location = New System.Drawing.Point(9, 39)
        Me.ProgBob.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgBob.Maximum = 10000
        Me.ProgBob.Name = "ProgBob"
        Me.ProgBob.Size = New System.Drawing.Size(192, 6)
        Me.ProgBob.Step = 100
        Me.ProgBob.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgBob.TabIndex = 272
        '
        'ProgBobTimer
        '
        '
        'ServerProbe
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(410, 193)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.F22L_mon)
        Me.Controls.Add(Me.B2SV_mon)
        Me.Controls.Add(Me.H2DS_mon)
        Me.Controls.Add(Me.HLDS_mon)
        Me.Controls.Add(Me.F22L_map)
        Me.Controls.Add(Me.B2SV_map)
        Me.Controls.Add(Me.H2DS_map)
        Me.Controls.Add(Me.HLDS_map)
        Me.Controls.Add(Me.F22L_Label)
        Me.Controls.Add(Me.B2SV_Label)
        Me.Controls.Add(Me.HLDS_Label)
        Me.Controls.Add(Me.F22L_Max_status)
        Me.Controls.Add(Me.H2DS_Label)
        Me.Controls.Add(Me.B2SV_Max_status)
        Me.Controls.Add(Me.HLDS_Max_status)
        Me.Controls.Add(Me.F22L_Bot_status)
        Me.Controls.Add(Me.H2DS_Max_status)
        Me.Controls.Add(Me.B2SV_Bot_status)
        Me.Controls.Add(Me.HLDS_Bot_status)
        Me.Controls.Add(Me.H2DS_Bot_status)
        Me.Controls.Add(Me.F22L_status)
        Me.Controls.Add(Me.B2SV_status)
        Me.Controls.Add(Me.HLDS_status)
        Me.Controls.Add(Me.H2DS_status)
        Me.Controls.Add(Me.Snd_Rcv_title)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.Name = "ServerProbe"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elnorel's Network - Game Server Probe"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.HLDS_thold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Snd_Rcv_title As System.Windows.Forms.Label
    Public WithEvents Start_Exec_Btn As System.Windows.Forms.Button
    Private WithEvents H2DS_Label As System.Windows.Forms.Label
    Private WithEvents HLDS_Label As System.Windows.Forms.Label
    Private WithEvents B2SV_Label As System.Windows.Forms.Label
    Public WithEvents Hide_Exec As System.Windows.Forms.Button
    Public WithEvents UberTimer As System.Windows.Forms.Timer
    Public WithEvents NotifuckIcon As System.Windows.Forms.NotifyIcon
    Public WithEvents FuckTip As System.Windows.Forms.ToolTip
    Private WithEvents F22L_Label As System.Windows.Forms.Label
    Public WithEvents Server_IPadress As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents AboutBtn As System.Windows.Forms.Button
    Friend WithEvents HLDS_thold As System.Windows.Forms.NumericUpDown
    Public WithEvents HLDS_mon As System.Windows.Forms.CheckBox
    Friend WithEvents H2DS_status As System.Windows.Forms.TextBox
    Friend WithEvents HLDS_status As System.Windows.Forms.TextBox
    Friend WithEvents B2SV_status As System.Windows.Forms.TextBox
    Friend WithEvents B2SV_Bot_status As System.Windows.Forms.TextBox
    Friend WithEvents HLDS_Bot_status As System.Windows.Forms.TextBox
    Friend WithEvents H2DS_Bot_status As System.Windows.Forms.TextBox
    Friend WithEvents B2SV_Max_status As System.Windows.Forms.TextBox
    Friend WithEvents HLDS_Max_status As System.Windows.Forms.TextBox
    Friend WithEvents H2DS_Max_status As System.Windows.Forms.TextBox
    Friend WithEvents HLDS_map As System.Windows.Forms.TextBox
    Friend WithEvents F22L_status As System.Windows.Forms.TextBox
    Friend WithEvents F22L_Bot_status As System.Windows.Forms.TextBox
    Friend WithEvents F22L_Max_status As System.Windows.Forms.TextBox
    Friend WithEvents H2DS_map As System.Windows.Forms.TextBox
    Friend WithEvents B2SV_map As System.Windows.Forms.TextBox
    Friend WithEvents F22L_map As System.Windows.Forms.TextBox
    Friend WithEvents H2DS_mon As System.Windows.Forms.CheckBox
    Friend WithEvents B2SV_mon As System.Windows.Forms.CheckBox
    Friend WithEvents F22L_mon As System.Windows.Forms.CheckBox
    Friend WithEvents OnlineCount As System.Windows.Forms.TextBox
    Public WithEvents HLDS_catch As System.Windows.Forms.CheckBox
    Public WithEvents ProgBob As System.Windows.Forms.ProgressBar
    Public WithEvents ProgBobTimer As System.Windows.Forms.Timer

End Class
