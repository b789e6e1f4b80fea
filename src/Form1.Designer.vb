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
        Me.AboutPanel = New System.Windows.Forms.Panel()
        Me.ietips = New System.Windows.Forms.LinkLabel()
        Me.beinpc = New System.Windows.Forms.LinkLabel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel32 = New System.Windows.Forms.LinkLabel()
        Me.HandyShortcuts = New System.Windows.Forms.LinkLabel()
        Me.Prevent = New System.Windows.Forms.LinkLabel()
        Me.WindowsAccessPanel = New System.Windows.Forms.LinkLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Tweaking = New System.Windows.Forms.Panel()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Applybtn = New System.Windows.Forms.Button()
        Me.Resetbtn = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Delay = New System.Windows.Forms.TextBox()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Width = New System.Windows.Forms.TextBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tweak = New System.Windows.Forms.LinkLabel()
        Me.About = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel47 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.AboutPanel.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Tweaking.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AboutPanel
        '
        Me.AboutPanel.BackColor = System.Drawing.SystemColors.Window
        Me.AboutPanel.Controls.Add(Me.ietips)
        Me.AboutPanel.Controls.Add(Me.beinpc)
        Me.AboutPanel.Controls.Add(Me.Label16)
        Me.AboutPanel.Controls.Add(Me.Label17)
        Me.AboutPanel.Controls.Add(Me.GroupBox4)
        Me.AboutPanel.Controls.Add(Me.GroupBox3)
        Me.AboutPanel.Location = New System.Drawing.Point(145, 2)
        Me.AboutPanel.Name = "AboutPanel"
        Me.AboutPanel.Size = New System.Drawing.Size(562, 396)
        Me.AboutPanel.TabIndex = 2
        '
        'ietips
        '
        Me.ietips.AutoSize = True
        Me.ietips.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ietips.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ietips.Location = New System.Drawing.Point(436, 369)
        Me.ietips.Name = "ietips"
        Me.ietips.Size = New System.Drawing.Size(116, 17)
        Me.ietips.TabIndex = 26
        Me.ietips.TabStop = True
        Me.ietips.Text = "Sample Publisher"
        '
        'beinpc
        '
        Me.beinpc.AutoSize = True
        Me.beinpc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beinpc.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.beinpc.Location = New System.Drawing.Point(84, 369)
        Me.beinpc.Name = "beinpc"
        Me.beinpc.Size = New System.Drawing.Size(104, 17)
        Me.beinpc.TabIndex = 25
        Me.beinpc.TabStop = True
        Me.beinpc.Text = "Alex Sample"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(368, 369)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 17)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Publisher :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(12, 369)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 17)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "Developer :"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LinkLabel2)
        Me.GroupBox4.Controls.Add(Me.LinkLabel1)
        Me.GroupBox4.Controls.Add(Me.LinkLabel32)
        Me.GroupBox4.Controls.Add(Me.HandyShortcuts)
        Me.GroupBox4.Controls.Add(Me.Prevent)
        Me.GroupBox4.Controls.Add(Me.WindowsAccessPanel)
        Me.GroupBox4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(15, 248)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(535, 103)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Our other freeware:"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(212, 61)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(76, 17)
        Me.LinkLabel2.TabIndex = 13
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Quick Clean"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 61)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(128, 17)
        Me.LinkLabel1.TabIndex = 12
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "File Association Fixer"
        '
        'LinkLabel32
        '
        Me.LinkLabel32.AutoSize = True
        Me.LinkLabel32.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel32.Location = New System.Drawing.Point(195, 33)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Size = New System.Drawing.Size(116, 17)
        Me.LinkLabel32.TabIndex = 11
        Me.LinkLabel32.TabStop = True
        Me.LinkLabel32.Text = "GodMode Creator"
        '
        'HandyShortcuts
        '
        Me.HandyShortcuts.AutoSize = True
        Me.HandyShortcuts.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.HandyShortcuts.Location = New System.Drawing.Point(415, 33)
        Me.HandyShortcuts.Name = "HandyShortcuts"
        Me.HandyShortcuts.Size = New System.Drawing.Size(103, 17)
        Me.HandyShortcuts.TabIndex = 8
        Me.HandyShortcuts.TabStop = True
        Me.HandyShortcuts.Text = "Handy Shortcuts"
        '
        'Prevent
        '
        Me.Prevent.AutoSize = True
        Me.Prevent.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Prevent.Location = New System.Drawing.Point(9, 32)
        Me.Prevent.Name = "Prevent"
        Me.Prevent.Size = New System.Drawing.Size(51, 17)
        Me.Prevent.TabIndex = 6
        Me.Prevent.TabStop = True
        Me.Prevent.Text = "Prevent"
        '
        'WindowsAccessPanel
        '
        Me.WindowsAccessPanel.AutoSize = True
        Me.WindowsAccessPanel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WindowsAccessPanel.Location = New System.Drawing.Point(379, 61)
        Me.WindowsAccessPanel.Name = "WindowsAccessPanel"
        Me.WindowsAccessPanel.Size = New System.Drawing.Size(139, 17)
        Me.WindowsAccessPanel.TabIndex = 4
        Me.WindowsAccessPanel.TabStop = True
        Me.WindowsAccessPanel.Text = "Windows Access Panel"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RichTextBox2)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(535, 219)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "END-USER LICENSE AGREEMENT"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(17, 19)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(501, 188)
        Me.RichTextBox2.TabIndex = 16
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'Tweaking
        '
        Me.Tweaking.BackColor = System.Drawing.SystemColors.Window
        Me.Tweaking.Controls.Add(Me.CheckBox2)
        Me.Tweaking.Controls.Add(Me.CheckBox1)
        Me.Tweaking.Controls.Add(Me.Applybtn)
        Me.Tweaking.Controls.Add(Me.Resetbtn)
        Me.Tweaking.Controls.Add(Me.GroupBox2)
        Me.Tweaking.Controls.Add(Me.GroupBox1)
        Me.Tweaking.Location = New System.Drawing.Point(145, 2)
        Me.Tweaking.Name = "Tweaking"
        Me.Tweaking.Size = New System.Drawing.Size(562, 396)
        Me.Tweaking.TabIndex = 3
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(15, 345)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(232, 21)
        Me.CheckBox2.TabIndex = 11
        Me.CheckBox2.Text = "Disable Taskbar Thumbnail Preview"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(15, 309)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(252, 21)
        Me.CheckBox1.TabIndex = 10
        Me.CheckBox1.Text = "Taskbar Thumbnail Preview - Text Only"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Applybtn
        '
        Me.Applybtn.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Applybtn.Location = New System.Drawing.Point(361, 357)
        Me.Applybtn.Name = "Applybtn"
        Me.Applybtn.Size = New System.Drawing.Size(78, 26)
        Me.Applybtn.TabIndex = 8
        Me.Applybtn.Text = "Apply"
        Me.Applybtn.UseVisualStyleBackColor = True
        '
        'Resetbtn
        '
        Me.Resetbtn.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resetbtn.Location = New System.Drawing.Point(472, 357)
        Me.Resetbtn.Name = "Resetbtn"
        Me.Resetbtn.Size = New System.Drawing.Size(78, 26)
        Me.Resetbtn.TabIndex = 7
        Me.Resetbtn.Text = "Reset"
        Me.Resetbtn.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Delay)
        Me.GroupBox2.Controls.Add(Me.TrackBar2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 161)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(535, 127)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Delay Time"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(479, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "ms"
        '
        'Delay
        '
        Me.Delay.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delay.Location = New System.Drawing.Point(430, 37)
        Me.Delay.Name = "Delay"
        Me.Delay.Size = New System.Drawing.Size(43, 25)
        Me.Delay.TabIndex = 6
        '
        'TrackBar2
        '
        Me.TrackBar2.LargeChange = 100
        Me.TrackBar2.Location = New System.Drawing.Point(31, 70)
        Me.TrackBar2.Maximum = 1000
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(475, 45)
        Me.TrackBar2.TabIndex = 5
        Me.TrackBar2.TickFrequency = 100
        Me.TrackBar2.Value = 100
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(28, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(396, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Increase or Decrease the delay time of Taskbar Thumbnail preview"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Width)
        Me.GroupBox1.Controls.Add(Me.TrackBar1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(535, 127)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Height and Width"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(479, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "px"
        '
        'Width
        '
        Me.Width.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Width.Location = New System.Drawing.Point(403, 37)
        Me.Width.Name = "Width"
        Me.Width.Size = New System.Drawing.Size(70, 25)
        Me.Width.TabIndex = 6
        '
        'TrackBar1
        '
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(31, 70)
        Me.TrackBar1.Maximum = 1000
        Me.TrackBar1.Minimum = 200
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(475, 45)
        Me.TrackBar1.SmallChange = 10
        Me.TrackBar1.TabIndex = 5
        Me.TrackBar1.TickFrequency = 1000
        Me.TrackBar1.Value = 250
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(358, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Increase or Decrease the size of Taskbar Thumbnail preview"
        '
        'Tweak
        '
        Me.Tweak.AutoSize = True
        Me.Tweak.BackColor = System.Drawing.Color.Transparent
        Me.Tweak.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tweak.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Tweak.LinkColor = System.Drawing.Color.White
        Me.Tweak.Location = New System.Drawing.Point(12, 21)
        Me.Tweak.Name = "Tweak"
        Me.Tweak.Size = New System.Drawing.Size(43, 17)
        Me.Tweak.TabIndex = 5
        Me.Tweak.TabStop = True
        Me.Tweak.Text = "Home"
        '
        'About
        '
        Me.About.AutoSize = True
        Me.About.BackColor = System.Drawing.Color.Transparent
        Me.About.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.About.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.About.LinkColor = System.Drawing.Color.White
        Me.About.Location = New System.Drawing.Point(12, 57)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(43, 17)
        Me.About.TabIndex = 6
        Me.About.TabStop = True
        Me.About.Text = "About"
        '
        'LinkLabel47
        '
        Me.LinkLabel47.AutoSize = True
        Me.LinkLabel47.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel47.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel47.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel47.LinkColor = System.Drawing.Color.White
        Me.LinkLabel47.Location = New System.Drawing.Point(12, 370)
        Me.LinkLabel47.Name = "LinkLabel47"
        Me.LinkLabel47.Size = New System.Drawing.Size(116, 17)
        Me.LinkLabel47.TabIndex = 20
        Me.LinkLabel47.TabStop = True
        Me.LinkLabel47.Text = "Sample Publisher"
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(31, 282)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(97, 86)
        Me.PictureBox35.TabIndex = 19
        Me.PictureBox35.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(707, 397)
        Me.Controls.Add(Me.LinkLabel47)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.About)
        Me.Controls.Add(Me.Tweak)
        Me.Controls.Add(Me.AboutPanel)
        Me.Controls.Add(Me.Tweaking)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Taskbar Thumbnail Tweaker v 1.1"
        Me.AboutPanel.ResumeLayout(False)
        Me.AboutPanel.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.Tweaking.ResumeLayout(False)
        Me.Tweaking.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents AboutPanel As Panel
    Friend WithEvents Tweaking As Panel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Delay As TextBox
    Friend WithEvents TrackBar2 As TrackBar
    Friend WithEvents Label3 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Width As TextBox
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents Label1 As Label
    Friend WithEvents Tweak As LinkLabel
    Friend WithEvents About As LinkLabel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Applybtn As Button
    Friend WithEvents Resetbtn As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents RichTextBox2 As RichTextBox
    Friend WithEvents ietips As LinkLabel
    Friend WithEvents beinpc As LinkLabel
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LinkLabel32 As LinkLabel
    Friend WithEvents HandyShortcuts As LinkLabel
    Friend WithEvents Prevent As LinkLabel
    Friend WithEvents WindowsAccessPanel As LinkLabel
    Friend WithEvents LinkLabel47 As LinkLabel
    Friend WithEvents PictureBox35 As PictureBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
End Class
