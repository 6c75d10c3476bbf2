<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NameLbl = New System.Windows.Forms.Label()
        Me.VMemLbl = New System.Windows.Forms.Label()
        Me.PMemLbl = New System.Windows.Forms.Label()
        Me.UsernameLbl = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OSNameLbl = New System.Windows.Forms.Label()
        Me.VersionLbl = New System.Windows.Forms.Label()
        Me.PlatformLbl = New System.Windows.Forms.Label()
        Me.LanguageLbl = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(507, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.UsernameLbl)
        Me.GroupBox1.Controls.Add(Me.PMemLbl)
        Me.GroupBox1.Controls.Add(Me.VMemLbl)
        Me.GroupBox1.Controls.Add(Me.NameLbl)
        Me.GroupBox1.Font = New System.Drawing.Font("franklingothic_medcond", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(507, 105)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "User Info"
        '
        'NameLbl
        '
        Me.NameLbl.AutoSize = True
        Me.NameLbl.Location = New System.Drawing.Point(34, 36)
        Me.NameLbl.Name = "NameLbl"
        Me.NameLbl.Size = New System.Drawing.Size(49, 17)
        Me.NameLbl.TabIndex = 0
        Me.NameLbl.Text = "Label1"
        '
        'VMemLbl
        '
        Me.VMemLbl.AutoSize = True
        Me.VMemLbl.Location = New System.Drawing.Point(253, 36)
        Me.VMemLbl.Name = "VMemLbl"
        Me.VMemLbl.Size = New System.Drawing.Size(106, 17)
        Me.VMemLbl.TabIndex = 2
        Me.VMemLbl.Text = "Physical Memory"
        '
        'PMemLbl
        '
        Me.PMemLbl.AutoSize = True
        Me.PMemLbl.Location = New System.Drawing.Point(253, 70)
        Me.PMemLbl.Name = "PMemLbl"
        Me.PMemLbl.Size = New System.Drawing.Size(118, 17)
        Me.PMemLbl.TabIndex = 3
        Me.PMemLbl.Text = "Virtual Memory Left"
        '
        'UsernameLbl
        '
        Me.UsernameLbl.AutoSize = True
        Me.UsernameLbl.Location = New System.Drawing.Point(34, 70)
        Me.UsernameLbl.Name = "UsernameLbl"
        Me.UsernameLbl.Size = New System.Drawing.Size(77, 17)
        Me.UsernameLbl.TabIndex = 4
        Me.UsernameLbl.Text = "Label Name"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LanguageLbl)
        Me.GroupBox2.Controls.Add(Me.PlatformLbl)
        Me.GroupBox2.Controls.Add(Me.VersionLbl)
        Me.GroupBox2.Controls.Add(Me.OSNameLbl)
        Me.GroupBox2.Font = New System.Drawing.Font("franklingothic_medcond", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 138)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(507, 176)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "OS Info"
        '
        'OSNameLbl
        '
        Me.OSNameLbl.AutoSize = True
        Me.OSNameLbl.Location = New System.Drawing.Point(34, 36)
        Me.OSNameLbl.Name = "OSNameLbl"
        Me.OSNameLbl.Size = New System.Drawing.Size(49, 17)
        Me.OSNameLbl.TabIndex = 5
        Me.OSNameLbl.Text = "Label1"
        '
        'VersionLbl
        '
        Me.VersionLbl.AutoSize = True
        Me.VersionLbl.Location = New System.Drawing.Point(34, 70)
        Me.VersionLbl.Name = "VersionLbl"
        Me.VersionLbl.Size = New System.Drawing.Size(60, 17)
        Me.VersionLbl.TabIndex = 6
        Me.VersionLbl.Text = "Platform"
        '
        'PlatformLbl
        '
        Me.PlatformLbl.AutoSize = True
        Me.PlatformLbl.Location = New System.Drawing.Point(34, 104)
        Me.PlatformLbl.Name = "PlatformLbl"
        Me.PlatformLbl.Size = New System.Drawing.Size(64, 17)
        Me.PlatformLbl.TabIndex = 7
        Me.PlatformLbl.Text = "Version: "
        '
        'LanguageLbl
        '
        Me.LanguageLbl.AutoSize = True
        Me.LanguageLbl.Location = New System.Drawing.Point(34, 138)
        Me.LanguageLbl.Name = "LanguageLbl"
        Me.LanguageLbl.Size = New System.Drawing.Size(76, 17)
        Me.LanguageLbl.TabIndex = 8
        Me.LanguageLbl.Text = "System Type"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(507, 319)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "464235"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NameLbl As System.Windows.Forms.Label
    Friend WithEvents PMemLbl As System.Windows.Forms.Label
    Friend WithEvents VMemLbl As System.Windows.Forms.Label
    Friend WithEvents UsernameLbl As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LanguageLbl As System.Windows.Forms.Label
    Friend WithEvents PlatformLbl As System.Windows.Forms.Label
    Friend WithEvents VersionLbl As System.Windows.Forms.Label
    Friend WithEvents OSNameLbl As System.Windows.Forms.Label

End Class
