<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SS1 = New System.Windows.Forms.StatusStrip()
        Me.TSSL1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSSL2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.MS1 = New System.Windows.Forms.MenuStrip()
        Me.DTSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ETSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeveloperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComappnewuiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComappdebugbugreportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ITSMI = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÜberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SS1.SuspendLayout()
        Me.MS1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SS1
        '
        Me.SS1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSL1, Me.TSSL2})
        Me.SS1.Location = New System.Drawing.Point(0, 639)
        Me.SS1.Name = "SS1"
        Me.SS1.Size = New System.Drawing.Size(799, 22)
        Me.SS1.TabIndex = 2
        Me.SS1.Text = "StatusStrip1"
        '
        'TSSL1
        '
        Me.TSSL1.BackColor = System.Drawing.Color.Transparent
        Me.TSSL1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSSL1.Name = "TSSL1"
        Me.TSSL1.Size = New System.Drawing.Size(42, 17)
        Me.TSSL1.Text = "Status:"
        '
        'TSSL2
        '
        Me.TSSL2.BackColor = System.Drawing.Color.Transparent
        Me.TSSL2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSSL2.Name = "TSSL2"
        Me.TSSL2.Size = New System.Drawing.Size(17, 17)
        Me.TSSL2.Text = "//"
        '
        'ListView1
        '
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(0, 24)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(799, 615)
        Me.ListView1.TabIndex = 3
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'MS1
        '
        Me.MS1.BackgroundImage = My.Resources.Resources._201919
        Me.MS1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MS1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DTSMI, Me.ETSMI, Me.ITSMI})
        Me.MS1.Location = New System.Drawing.Point(0, 0)
        Me.MS1.Name = "MS1"
        Me.MS1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MS1.Size = New System.Drawing.Size(799, 24)
        Me.MS1.TabIndex = 0
        Me.MS1.Text = "MenuStrip1"
        '
        'DTSMI
        '
        Me.DTSMI.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem})
        Me.DTSMI.Name = "DTSMI"
        Me.DTSMI.Size = New System.Drawing.Size(46, 20)
        Me.DTSMI.Text = "&Datei"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BeendenToolStripMenuItem.Text = "&Beenden"
        '
        'ETSMI
        '
        Me.ETSMI.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeveloperToolStripMenuItem})
        Me.ETSMI.Name = "ETSMI"
        Me.ETSMI.Size = New System.Drawing.Size(65, 20)
        Me.ETSMI.Text = "&Erweitert"
        '
        'DeveloperToolStripMenuItem
        '
        Me.DeveloperToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComappnewuiToolStripMenuItem, Me.ComappdebugbugreportToolStripMenuItem})
        Me.DeveloperToolStripMenuItem.Name = "DeveloperToolStripMenuItem"
        Me.DeveloperToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.DeveloperToolStripMenuItem.Text = "Developer"
        '
        'ComappnewuiToolStripMenuItem
        '
        Me.ComappnewuiToolStripMenuItem.Name = "ComappnewuiToolStripMenuItem"
        Me.ComappnewuiToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.ComappnewuiToolStripMenuItem.Text = "com.app.new.ui"
        '
        'ComappdebugbugreportToolStripMenuItem
        '
        Me.ComappdebugbugreportToolStripMenuItem.Name = "ComappdebugbugreportToolStripMenuItem"
        Me.ComappdebugbugreportToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.ComappdebugbugreportToolStripMenuItem.Text = "com.app.debug.bug.report"
        '
        'ITSMI
        '
        Me.ITSMI.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SupportToolStripMenuItem, Me.UpdateToolStripMenuItem, Me.ÜberToolStripMenuItem})
        Me.ITSMI.Name = "ITSMI"
        Me.ITSMI.Size = New System.Drawing.Size(40, 20)
        Me.ITSMI.Text = "&Info"
        '
        'SupportToolStripMenuItem
        '
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SupportToolStripMenuItem.Text = "&Support (Web)"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UpdateToolStripMenuItem.Text = "Update ..."
        '
        'ÜberToolStripMenuItem
        '
        Me.ÜberToolStripMenuItem.Name = "ÜberToolStripMenuItem"
        Me.ÜberToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ÜberToolStripMenuItem.Text = "&Über ..."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(799, 661)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.SS1)
        Me.Controls.Add(Me.MS1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MS1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BiosView"
        Me.SS1.ResumeLayout(False)
        Me.SS1.PerformLayout()
        Me.MS1.ResumeLayout(False)
        Me.MS1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MS1 As MenuStrip
    Friend WithEvents DTSMI As ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ETSMI As ToolStripMenuItem
    Friend WithEvents ITSMI As ToolStripMenuItem
    Friend WithEvents ÜberToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SupportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SS1 As StatusStrip
    Friend WithEvents ListView1 As ListView
    Friend WithEvents TSSL1 As ToolStripStatusLabel
    Friend WithEvents TSSL2 As ToolStripStatusLabel
    Friend WithEvents DeveloperToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ComappnewuiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ComappdebugbugreportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As ToolStripMenuItem
End Class
