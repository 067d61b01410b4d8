<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BiosRead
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BiosRead))
        Me.Setup_Logo = New System.Windows.Forms.PictureBox()
        Me.PB1 = New System.Windows.Forms.ProgressBar()
        Me.T1 = New System.Windows.Forms.Timer(Me.components)
        Me.Setup_Status = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.Setup_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Setup_Logo
        '
        Me.Setup_Logo.BackColor = System.Drawing.Color.Transparent
        Me.Setup_Logo.Enabled = False
        Me.Setup_Logo.Image = My.Resources.Resources.Software_Install_512
        Me.Setup_Logo.Location = New System.Drawing.Point(12, 12)
        Me.Setup_Logo.Name = "Setup_Logo"
        Me.Setup_Logo.Size = New System.Drawing.Size(46, 46)
        Me.Setup_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Setup_Logo.TabIndex = 1
        Me.Setup_Logo.TabStop = False
        '
        'PB1
        '
        Me.PB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB1.Location = New System.Drawing.Point(64, 41)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(323, 15)
        Me.PB1.TabIndex = 3
        '
        'T1
        '
        Me.T1.Interval = 25
        '
        'Setup_Status
        '
        Me.Setup_Status.ActiveLinkColor = System.Drawing.SystemColors.InactiveCaption
        Me.Setup_Status.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Setup_Status.AutoEllipsis = True
        Me.Setup_Status.BackColor = System.Drawing.Color.Transparent
        Me.Setup_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Setup_Status.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Setup_Status.LinkColor = System.Drawing.Color.Black
        Me.Setup_Status.Location = New System.Drawing.Point(64, 12)
        Me.Setup_Status.Name = "Setup_Status"
        Me.Setup_Status.Size = New System.Drawing.Size(323, 28)
        Me.Setup_Status.TabIndex = 4
        Me.Setup_Status.TabStop = True
        Me.Setup_Status.Text = "Bitte warte ..."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 110)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(399, 36)
        Me.Panel1.TabIndex = 5
        '
        'BiosRead
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._201919
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(399, 146)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Setup_Status)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.Setup_Logo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BiosRead"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bios wird gelesen ..."
        CType(Me.Setup_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Setup_Logo As PictureBox
    Friend WithEvents PB1 As ProgressBar
    Friend WithEvents T1 As Timer
    Friend WithEvents Setup_Status As LinkLabel
    Friend WithEvents Panel1 As Panel
End Class
