<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class New_UI
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(New_UI))
        Me.Bios_Logo = New System.Windows.Forms.PictureBox()
        Me.Bios_OEM = New System.Windows.Forms.Label()
        Me.Bios_Board_Model = New System.Windows.Forms.Label()
        Me.Bios_Board_Version = New System.Windows.Forms.Label()
        Me.MPC1 = New MetroSuite.MetroPanelCategory()
        Me.MB2 = New MetroSuite.MetroButton()
        Me.MB1 = New MetroSuite.MetroButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Bios_Item_04 = New MetroSuite.MetroComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Bios_Item_03 = New MetroSuite.MetroComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Bios_Item_01 = New MetroSuite.MetroComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Bios_Item_02 = New MetroSuite.MetroComboBox()
        Me.L1 = New System.Windows.Forms.Label()
        Me.MA1 = New MetroSuite.Components.MetroAnimator()
        CType(Me.Bios_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MPC1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bios_Logo
        '
        Me.Bios_Logo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bios_Logo.BackColor = System.Drawing.Color.Transparent
        Me.Bios_Logo.Enabled = False
        Me.Bios_Logo.Image = My.Resources.Resources.Bios
        Me.Bios_Logo.Location = New System.Drawing.Point(12, 12)
        Me.Bios_Logo.Name = "Bios_Logo"
        Me.Bios_Logo.Size = New System.Drawing.Size(195, 195)
        Me.Bios_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bios_Logo.TabIndex = 0
        Me.Bios_Logo.TabStop = False
        '
        'Bios_OEM
        '
        Me.Bios_OEM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bios_OEM.AutoEllipsis = True
        Me.Bios_OEM.BackColor = System.Drawing.Color.Transparent
        Me.Bios_OEM.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bios_OEM.Location = New System.Drawing.Point(213, 30)
        Me.Bios_OEM.Name = "Bios_OEM"
        Me.Bios_OEM.Size = New System.Drawing.Size(574, 45)
        Me.Bios_OEM.TabIndex = 1
        Me.Bios_OEM.Text = "//"
        Me.Bios_OEM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bios_Board_Model
        '
        Me.Bios_Board_Model.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bios_Board_Model.AutoEllipsis = True
        Me.Bios_Board_Model.BackColor = System.Drawing.Color.Transparent
        Me.Bios_Board_Model.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bios_Board_Model.Location = New System.Drawing.Point(215, 70)
        Me.Bios_Board_Model.Name = "Bios_Board_Model"
        Me.Bios_Board_Model.Size = New System.Drawing.Size(572, 25)
        Me.Bios_Board_Model.TabIndex = 2
        Me.Bios_Board_Model.Text = "//"
        Me.Bios_Board_Model.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bios_Board_Version
        '
        Me.Bios_Board_Version.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bios_Board_Version.AutoEllipsis = True
        Me.Bios_Board_Version.BackColor = System.Drawing.Color.Transparent
        Me.Bios_Board_Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bios_Board_Version.Location = New System.Drawing.Point(215, 95)
        Me.Bios_Board_Version.Name = "Bios_Board_Version"
        Me.Bios_Board_Version.Size = New System.Drawing.Size(572, 25)
        Me.Bios_Board_Version.TabIndex = 3
        Me.Bios_Board_Version.Text = "//"
        Me.Bios_Board_Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MPC1
        '
        Me.MPC1.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MPC1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MPC1.Appearance = MetroSuite.MetroPanelCategory.PanelAppearance.Category
        Me.MPC1.BackColor = System.Drawing.Color.Transparent
        Me.MPC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MPC1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MPC1.Controls.Add(Me.MB2)
        Me.MPC1.Controls.Add(Me.MB1)
        Me.MPC1.Controls.Add(Me.Panel4)
        Me.MPC1.Controls.Add(Me.Panel3)
        Me.MPC1.Controls.Add(Me.Panel2)
        Me.MPC1.Controls.Add(Me.Panel1)
        Me.MPC1.DefaultColor = System.Drawing.Color.Transparent
        Me.MPC1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MPC1.GradientColor = System.Drawing.Color.White
        Me.MPC1.GradientPointA = New System.Drawing.Point(0, 0)
        Me.MPC1.GradientPointB = New System.Drawing.Point(775, 423)
        Me.MPC1.LineGradientColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.MPC1.Location = New System.Drawing.Point(12, 226)
        Me.MPC1.Name = "MPC1"
        Me.MPC1.RoundingArc = 20
        Me.MPC1.Size = New System.Drawing.Size(775, 423)
        Me.MPC1.TabIndex = 4
        Me.MPC1.UseGradient = True
        '
        'MB2
        '
        Me.MB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MB2.BackColor = System.Drawing.Color.Transparent
        Me.MB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MB2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MB2.DefaultColor = System.Drawing.Color.Transparent
        Me.MB2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.MB2.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MB2.Enabled = False
        Me.MB2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MB2.HoverColor = System.Drawing.SystemColors.InactiveCaption
        Me.MB2.IsRound = True
        Me.MB2.Location = New System.Drawing.Point(523, 383)
        Me.MB2.Name = "MB2"
        Me.MB2.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MB2.RoundingArc = 10
        Me.MB2.Size = New System.Drawing.Size(120, 35)
        Me.MB2.TabIndex = 5
        Me.MB2.Text = "Übernehmen"
        '
        'MB1
        '
        Me.MB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MB1.BackColor = System.Drawing.Color.Transparent
        Me.MB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MB1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MB1.DefaultColor = System.Drawing.Color.Transparent
        Me.MB1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.MB1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MB1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MB1.HoverColor = System.Drawing.SystemColors.InactiveCaption
        Me.MB1.IsRound = True
        Me.MB1.Location = New System.Drawing.Point(649, 383)
        Me.MB1.Name = "MB1"
        Me.MB1.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MB1.RoundingArc = 10
        Me.MB1.Size = New System.Drawing.Size(120, 35)
        Me.MB1.TabIndex = 4
        Me.MB1.Text = "App Beenden"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.Bios_Item_04)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(3, 104)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(766, 30)
        Me.Panel4.TabIndex = 3
        '
        'Bios_Item_04
        '
        Me.Bios_Item_04.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Bios_Item_04.ArrowColor = System.Drawing.SystemColors.InactiveCaption
        Me.Bios_Item_04.AutoStyle = False
        Me.Bios_Item_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Bios_Item_04.DefaultColor = System.Drawing.SystemColors.InactiveCaption
        Me.Bios_Item_04.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Bios_Item_04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bios_Item_04.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Bios_Item_04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bios_Item_04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bios_Item_04.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bios_Item_04.ForeColor = System.Drawing.Color.Black
        Me.Bios_Item_04.FormattingEnabled = True
        Me.Bios_Item_04.Location = New System.Drawing.Point(166, 0)
        Me.Bios_Item_04.MaxLength = 128
        Me.Bios_Item_04.Name = "Bios_Item_04"
        Me.Bios_Item_04.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Bios_Item_04.Size = New System.Drawing.Size(600, 28)
        Me.Bios_Item_04.Sorted = True
        Me.Bios_Item_04.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(166, 30)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Bios-Software-Sprache:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.Bios_Item_03)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(3, 71)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(766, 30)
        Me.Panel3.TabIndex = 2
        '
        'Bios_Item_03
        '
        Me.Bios_Item_03.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Bios_Item_03.ArrowColor = System.Drawing.SystemColors.InactiveCaption
        Me.Bios_Item_03.AutoStyle = False
        Me.Bios_Item_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Bios_Item_03.DefaultColor = System.Drawing.SystemColors.InactiveCaption
        Me.Bios_Item_03.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Bios_Item_03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bios_Item_03.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Bios_Item_03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bios_Item_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bios_Item_03.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bios_Item_03.ForeColor = System.Drawing.Color.Black
        Me.Bios_Item_03.FormattingEnabled = True
        Me.Bios_Item_03.Location = New System.Drawing.Point(166, 0)
        Me.Bios_Item_03.MaxLength = 128
        Me.Bios_Item_03.Name = "Bios_Item_03"
        Me.Bios_Item_03.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Bios_Item_03.Size = New System.Drawing.Size(600, 28)
        Me.Bios_Item_03.Sorted = True
        Me.Bios_Item_03.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(166, 30)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Bios-Controller-Version:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.Bios_Item_01)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(3, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(766, 30)
        Me.Panel2.TabIndex = 1
        '
        'Bios_Item_01
        '
        Me.Bios_Item_01.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Bios_Item_01.ArrowColor = System.Drawing.SystemColors.InactiveCaption
        Me.Bios_Item_01.AutoStyle = False
        Me.Bios_Item_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Bios_Item_01.DefaultColor = System.Drawing.SystemColors.InactiveCaption
        Me.Bios_Item_01.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Bios_Item_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bios_Item_01.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Bios_Item_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bios_Item_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bios_Item_01.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bios_Item_01.ForeColor = System.Drawing.Color.Black
        Me.Bios_Item_01.FormattingEnabled = True
        Me.Bios_Item_01.Location = New System.Drawing.Point(166, 0)
        Me.Bios_Item_01.MaxLength = 128
        Me.Bios_Item_01.Name = "Bios_Item_01"
        Me.Bios_Item_01.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Bios_Item_01.Size = New System.Drawing.Size(600, 28)
        Me.Bios_Item_01.Sorted = True
        Me.Bios_Item_01.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(166, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "BIOS-OEM:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.Bios_Item_02)
        Me.Panel1.Controls.Add(Me.L1)
        Me.Panel1.Location = New System.Drawing.Point(3, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(766, 30)
        Me.Panel1.TabIndex = 0
        '
        'Bios_Item_02
        '
        Me.Bios_Item_02.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Bios_Item_02.ArrowColor = System.Drawing.SystemColors.InactiveCaption
        Me.Bios_Item_02.AutoStyle = False
        Me.Bios_Item_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Bios_Item_02.DefaultColor = System.Drawing.SystemColors.InactiveCaption
        Me.Bios_Item_02.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Bios_Item_02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bios_Item_02.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Bios_Item_02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bios_Item_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bios_Item_02.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bios_Item_02.ForeColor = System.Drawing.Color.Black
        Me.Bios_Item_02.FormattingEnabled = True
        Me.Bios_Item_02.Location = New System.Drawing.Point(166, 0)
        Me.Bios_Item_02.MaxLength = 128
        Me.Bios_Item_02.Name = "Bios_Item_02"
        Me.Bios_Item_02.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Bios_Item_02.Size = New System.Drawing.Size(600, 28)
        Me.Bios_Item_02.Sorted = True
        Me.Bios_Item_02.TabIndex = 1
        '
        'L1
        '
        Me.L1.AutoEllipsis = True
        Me.L1.Dock = System.Windows.Forms.DockStyle.Left
        Me.L1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Location = New System.Drawing.Point(0, 0)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(166, 30)
        Me.L1.TabIndex = 0
        Me.L1.Text = "SMBIOS-Version:"
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'New_UI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources._201919
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(799, 661)
        Me.Controls.Add(Me.MPC1)
        Me.Controls.Add(Me.Bios_Board_Version)
        Me.Controls.Add(Me.Bios_Board_Model)
        Me.Controls.Add(Me.Bios_OEM)
        Me.Controls.Add(Me.Bios_Logo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "New_UI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BiosView App"
        CType(Me.Bios_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MPC1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bios_Logo As PictureBox
    Friend WithEvents Bios_OEM As Label
    Friend WithEvents Bios_Board_Model As Label
    Friend WithEvents Bios_Board_Version As Label
    Friend WithEvents MPC1 As MetroSuite.MetroPanelCategory
    Friend WithEvents Panel1 As Panel
    Friend WithEvents L1 As Label
    Friend WithEvents Bios_Item_02 As MetroSuite.MetroComboBox
    Friend WithEvents MA1 As MetroSuite.Components.MetroAnimator
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Bios_Item_01 As MetroSuite.MetroComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Bios_Item_03 As MetroSuite.MetroComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Bios_Item_04 As MetroSuite.MetroComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents MB1 As MetroSuite.MetroButton
    Friend WithEvents MB2 As MetroSuite.MetroButton
End Class
