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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.picWeapon = New System.Windows.Forms.PictureBox()
        Me.picMod1 = New System.Windows.Forms.PictureBox()
        Me.picMod2 = New System.Windows.Forms.PictureBox()
        Me.picMod3 = New System.Windows.Forms.PictureBox()
        Me.picCharModBlue = New System.Windows.Forms.PictureBox()
        Me.picCharModGreen = New System.Windows.Forms.PictureBox()
        Me.picNade = New System.Windows.Forms.PictureBox()
        Me.picSecondary = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ChallengeLabel1 = New System.Windows.Forms.Label()
        Me.ChallengeLabel2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SavedLoadoutsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IFoundABugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.picWeapon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMod1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMod2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMod3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharModBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCharModGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecondary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'picWeapon
        '
        Me.picWeapon.BackgroundImage = My.Resources.Resources.Background_ModBorderSelected
        Me.picWeapon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picWeapon.Image = My.Resources.Resources.Empty
        Me.picWeapon.Location = New System.Drawing.Point(307, 162)
        Me.picWeapon.Name = "picWeapon"
        Me.picWeapon.Size = New System.Drawing.Size(130, 130)
        Me.picWeapon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWeapon.TabIndex = 0
        Me.picWeapon.TabStop = False
        '
        'picMod1
        '
        Me.picMod1.BackgroundImage = My.Resources.Resources.Background_ModBorderSelectedThick
        Me.picMod1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picMod1.Image = My.Resources.Resources.Empty
        Me.picMod1.Location = New System.Drawing.Point(199, 314)
        Me.picMod1.Name = "picMod1"
        Me.picMod1.Size = New System.Drawing.Size(90, 90)
        Me.picMod1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picMod1.TabIndex = 1
        Me.picMod1.TabStop = False
        '
        'picMod2
        '
        Me.picMod2.BackgroundImage = My.Resources.Resources.Background_ModBorderSelectedThick
        Me.picMod2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picMod2.Image = My.Resources.Resources.Empty
        Me.picMod2.Location = New System.Drawing.Point(327, 314)
        Me.picMod2.Name = "picMod2"
        Me.picMod2.Size = New System.Drawing.Size(90, 90)
        Me.picMod2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picMod2.TabIndex = 2
        Me.picMod2.TabStop = False
        '
        'picMod3
        '
        Me.picMod3.BackgroundImage = My.Resources.Resources.Background_ModBorderSelectedThick
        Me.picMod3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picMod3.Image = My.Resources.Resources.Empty
        Me.picMod3.Location = New System.Drawing.Point(455, 314)
        Me.picMod3.Name = "picMod3"
        Me.picMod3.Size = New System.Drawing.Size(90, 90)
        Me.picMod3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picMod3.TabIndex = 3
        Me.picMod3.TabStop = False
        '
        'picCharModBlue
        '
        Me.picCharModBlue.BackgroundImage = My.Resources.Resources.Background_ModBorder
        Me.picCharModBlue.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharModBlue.Image = My.Resources.Resources.None
        Me.picCharModBlue.Location = New System.Drawing.Point(59, 202)
        Me.picCharModBlue.Name = "picCharModBlue"
        Me.picCharModBlue.Size = New System.Drawing.Size(100, 100)
        Me.picCharModBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharModBlue.TabIndex = 5
        Me.picCharModBlue.TabStop = False
        '
        'picCharModGreen
        '
        Me.picCharModGreen.BackgroundImage = My.Resources.Resources.Background_ModBorder
        Me.picCharModGreen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCharModGreen.Image = My.Resources.Resources.None
        Me.picCharModGreen.Location = New System.Drawing.Point(59, 63)
        Me.picCharModGreen.Name = "picCharModGreen"
        Me.picCharModGreen.Size = New System.Drawing.Size(100, 100)
        Me.picCharModGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCharModGreen.TabIndex = 4
        Me.picCharModGreen.TabStop = False
        '
        'picNade
        '
        Me.picNade.BackgroundImage = My.Resources.Resources.Background_ModBorder
        Me.picNade.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picNade.Image = My.Resources.Resources.None
        Me.picNade.Location = New System.Drawing.Point(584, 202)
        Me.picNade.Name = "picNade"
        Me.picNade.Size = New System.Drawing.Size(100, 100)
        Me.picNade.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picNade.TabIndex = 7
        Me.picNade.TabStop = False
        '
        'picSecondary
        '
        Me.picSecondary.BackgroundImage = My.Resources.Resources.Background_ModBorder
        Me.picSecondary.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picSecondary.Image = My.Resources.Resources.None
        Me.picSecondary.Location = New System.Drawing.Point(584, 63)
        Me.picSecondary.Name = "picSecondary"
        Me.picSecondary.Size = New System.Drawing.Size(100, 100)
        Me.picSecondary.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSecondary.TabIndex = 6
        Me.picSecondary.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(199, 475)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(256, 58)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Randomize"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(461, 475)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 58)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Inventory"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Location = New System.Drawing.Point(685, 563)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "v1.1.0.0"
        '
        'ChallengeLabel1
        '
        Me.ChallengeLabel1.AutoSize = True
        Me.ChallengeLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ChallengeLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ChallengeLabel1.ForeColor = System.Drawing.Color.White
        Me.ChallengeLabel1.Location = New System.Drawing.Point(194, 412)
        Me.ChallengeLabel1.Name = "ChallengeLabel1"
        Me.ChallengeLabel1.Size = New System.Drawing.Size(0, 20)
        Me.ChallengeLabel1.TabIndex = 13
        '
        'ChallengeLabel2
        '
        Me.ChallengeLabel2.AutoSize = True
        Me.ChallengeLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ChallengeLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ChallengeLabel2.ForeColor = System.Drawing.Color.White
        Me.ChallengeLabel2.Location = New System.Drawing.Point(194, 441)
        Me.ChallengeLabel2.Name = "ChallengeLabel2"
        Me.ChallengeLabel2.Size = New System.Drawing.Size(0, 20)
        Me.ChallengeLabel2.TabIndex = 14
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoreToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(744, 24)
        Me.MenuStrip1.TabIndex = 15
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InventoryToolStripMenuItem, Me.ToolStripSeparator1, Me.SavedLoadoutsToolStripMenuItem})
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        Me.MoreToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.MoreToolStripMenuItem.Text = "More"
        '
        'InventoryToolStripMenuItem
        '
        Me.InventoryToolStripMenuItem.Name = "InventoryToolStripMenuItem"
        Me.InventoryToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.InventoryToolStripMenuItem.Text = "Inventory"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(154, 6)
        '
        'SavedLoadoutsToolStripMenuItem
        '
        Me.SavedLoadoutsToolStripMenuItem.Name = "SavedLoadoutsToolStripMenuItem"
        Me.SavedLoadoutsToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.SavedLoadoutsToolStripMenuItem.Text = "Saved Loadouts"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IFoundABugToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'IFoundABugToolStripMenuItem
        '
        Me.IFoundABugToolStripMenuItem.Name = "IFoundABugToolStripMenuItem"
        Me.IFoundABugToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.IFoundABugToolStripMenuItem.Text = "I found a bug"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.7!)
        Me.Button3.Location = New System.Drawing.Point(199, 539)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 37)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Save Setup"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Background_streched
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(744, 585)
        Me.Controls.Add(Me.ChallengeLabel2)
        Me.Controls.Add(Me.ChallengeLabel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.picNade)
        Me.Controls.Add(Me.picSecondary)
        Me.Controls.Add(Me.picCharModBlue)
        Me.Controls.Add(Me.picCharModGreen)
        Me.Controls.Add(Me.picMod3)
        Me.Controls.Add(Me.picMod2)
        Me.Controls.Add(Me.picMod1)
        Me.Controls.Add(Me.picWeapon)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(760, 624)
        Me.MinimumSize = New System.Drawing.Size(760, 624)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Random Loadout Generator"
        CType(Me.picWeapon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMod1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMod2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMod3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharModBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCharModGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecondary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picWeapon As System.Windows.Forms.PictureBox
    Friend WithEvents picMod1 As System.Windows.Forms.PictureBox
    Friend WithEvents picMod2 As System.Windows.Forms.PictureBox
    Friend WithEvents picMod3 As System.Windows.Forms.PictureBox
    Friend WithEvents picCharModBlue As System.Windows.Forms.PictureBox
    Friend WithEvents picCharModGreen As System.Windows.Forms.PictureBox
    Friend WithEvents picNade As System.Windows.Forms.PictureBox
    Friend WithEvents picSecondary As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ChallengeLabel1 As System.Windows.Forms.Label
    Friend WithEvents ChallengeLabel2 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IFoundABugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SavedLoadoutsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
