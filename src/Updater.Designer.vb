<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Updater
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Updater))
        Me.TLP = New System.Windows.Forms.TableLayoutPanel()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.LabelProductName = New System.Windows.Forms.Label()
        Me.LabelUpdateSearch = New System.Windows.Forms.Label()
        Me.TBD = New System.Windows.Forms.TextBox()
        Me.LabelStatus = New System.Windows.Forms.LinkLabel()
        Me.PB1 = New System.Windows.Forms.ProgressBar()
        Me.Button_Next = New System.Windows.Forms.Button()
        Me.Network_Client = New System.Windows.Forms.Timer(Me.components)
        Me.Update_Client = New System.Windows.Forms.Timer(Me.components)
        Me.TLP.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TLP
        '
        Me.TLP.ColumnCount = 2
        Me.TLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.0!))
        Me.TLP.Controls.Add(Me.LogoPictureBox, 0, 0)
        Me.TLP.Controls.Add(Me.LabelProductName, 1, 0)
        Me.TLP.Controls.Add(Me.LabelUpdateSearch, 1, 1)
        Me.TLP.Controls.Add(Me.TBD, 1, 4)
        Me.TLP.Controls.Add(Me.LabelStatus, 1, 3)
        Me.TLP.Controls.Add(Me.PB1, 1, 2)
        Me.TLP.Controls.Add(Me.Button_Next, 1, 5)
        Me.TLP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLP.Location = New System.Drawing.Point(9, 9)
        Me.TLP.Name = "TLP"
        Me.TLP.RowCount = 7
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.8!))
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.2!))
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TLP.Size = New System.Drawing.Size(396, 258)
        Me.TLP.TabIndex = 1
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogoPictureBox.Image = My.Resources.Resources.TopRightBG3
        Me.LogoPictureBox.Location = New System.Drawing.Point(3, 3)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.TLP.SetRowSpan(Me.LogoPictureBox, 6)
        Me.LogoPictureBox.Size = New System.Drawing.Size(124, 244)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'LabelProductName
        '
        Me.LabelProductName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProductName.Location = New System.Drawing.Point(136, 0)
        Me.LabelProductName.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelProductName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(257, 17)
        Me.LabelProductName.TabIndex = 0
        Me.LabelProductName.Text = "Produktname"
        Me.LabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelUpdateSearch
        '
        Me.LabelUpdateSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelUpdateSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUpdateSearch.Location = New System.Drawing.Point(136, 25)
        Me.LabelUpdateSearch.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelUpdateSearch.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelUpdateSearch.Name = "LabelUpdateSearch"
        Me.LabelUpdateSearch.Size = New System.Drawing.Size(257, 17)
        Me.LabelUpdateSearch.TabIndex = 0
        Me.LabelUpdateSearch.Text = "Suche nach Update ..."
        Me.LabelUpdateSearch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TBD
        '
        Me.TBD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBD.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TBD.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.TBD.Location = New System.Drawing.Point(136, 103)
        Me.TBD.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TBD.Multiline = True
        Me.TBD.Name = "TBD"
        Me.TBD.ReadOnly = True
        Me.TBD.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TBD.Size = New System.Drawing.Size(257, 116)
        Me.TBD.TabIndex = 0
        Me.TBD.TabStop = False
        Me.TBD.Text = "Update-Info:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelStatus
        '
        Me.LabelStatus.ActiveLinkColor = System.Drawing.SystemColors.InactiveCaption
        Me.LabelStatus.AutoEllipsis = True
        Me.LabelStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelStatus.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LabelStatus.Location = New System.Drawing.Point(133, 75)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(260, 17)
        Me.LabelStatus.TabIndex = 1
        Me.LabelStatus.TabStop = True
        Me.LabelStatus.Text = "Status ..."
        Me.LabelStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PB1
        '
        Me.PB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB1.Location = New System.Drawing.Point(133, 53)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(260, 19)
        Me.PB1.TabIndex = 2
        '
        'Button_Next
        '
        Me.Button_Next.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Next.BackColor = System.Drawing.Color.Transparent
        Me.Button_Next.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Next.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_Next.Location = New System.Drawing.Point(308, 225)
        Me.Button_Next.Name = "Button_Next"
        Me.Button_Next.Size = New System.Drawing.Size(85, 22)
        Me.Button_Next.TabIndex = 3
        Me.Button_Next.Text = "&OK"
        Me.Button_Next.UseVisualStyleBackColor = True
        '
        'Network_Client
        '
        Me.Network_Client.Interval = 935
        '
        'Update_Client
        '
        Me.Update_Client.Interval = 935
        '
        'Updater
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._201919
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(414, 276)
        Me.Controls.Add(Me.TLP)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Updater"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BiosView Update"
        Me.TLP.ResumeLayout(False)
        Me.TLP.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TLP As TableLayoutPanel
    Friend WithEvents LogoPictureBox As PictureBox
    Friend WithEvents LabelProductName As Label
    Friend WithEvents TBD As TextBox
    Friend WithEvents LabelStatus As LinkLabel
    Friend WithEvents LabelUpdateSearch As Label
    Friend WithEvents PB1 As ProgressBar
    Friend WithEvents Button_Next As Button

    Friend WithEvents Network_Client As Timer

    Friend WithEvents Update_Client As Timer
End Class
