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
        Me.OS1 = New System.Windows.Forms.Panel
        Me.OS = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Other1 = New System.Windows.Forms.Panel
        Me.Other = New System.Windows.Forms.Label
        Me.Installed1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.Container = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.OS1.SuspendLayout()
        Me.Other1.SuspendLayout()
        Me.Container.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'OS1
        '
        Me.OS1.AutoScroll = True
        Me.OS1.BackColor = System.Drawing.Color.White
        Me.OS1.Controls.Add(Me.OS)
        Me.OS1.Controls.Add(Me.TextBox1)
        Me.OS1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OS1.Font = New System.Drawing.Font("Eras Bold ITC", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OS1.Location = New System.Drawing.Point(3, 22)
        Me.OS1.Margin = New System.Windows.Forms.Padding(4)
        Me.OS1.Name = "OS1"
        Me.OS1.Size = New System.Drawing.Size(506, 163)
        Me.OS1.TabIndex = 0
        '
        'OS
        '
        Me.OS.AutoSize = True
        Me.OS.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OS.Location = New System.Drawing.Point(3, 6)
        Me.OS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OS.Name = "OS"
        Me.OS.Size = New System.Drawing.Size(50, 20)
        Me.OS.TabIndex = 1
        Me.OS.Text = "Label6"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(31, 215)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(179, 96)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Visible = False
        '
        'Other1
        '
        Me.Other1.AutoScroll = True
        Me.Other1.BackColor = System.Drawing.Color.White
        Me.Other1.Controls.Add(Me.Other)
        Me.Other1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Other1.Location = New System.Drawing.Point(3, 22)
        Me.Other1.Margin = New System.Windows.Forms.Padding(4)
        Me.Other1.Name = "Other1"
        Me.Other1.Size = New System.Drawing.Size(506, 163)
        Me.Other1.TabIndex = 6
        '
        'Other
        '
        Me.Other.AutoSize = True
        Me.Other.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other.Location = New System.Drawing.Point(4, 6)
        Me.Other.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Other.Name = "Other"
        Me.Other.Size = New System.Drawing.Size(50, 20)
        Me.Other.TabIndex = 2
        Me.Other.Text = "Label8"
        '
        'Installed1
        '
        Me.Installed1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.Installed1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Installed1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Installed1.FullRowSelect = True
        Me.Installed1.Location = New System.Drawing.Point(3, 22)
        Me.Installed1.Margin = New System.Windows.Forms.Padding(4)
        Me.Installed1.Name = "Installed1"
        Me.Installed1.Size = New System.Drawing.Size(506, 163)
        Me.Installed1.TabIndex = 0
        Me.Installed1.UseCompatibleStateImageBehavior = False
        Me.Installed1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Software Name"
        Me.ColumnHeader1.Width = 179
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Unistall Path"
        Me.ColumnHeader2.Width = 232
        '
        'Container
        '
        Me.Container.AutoScroll = True
        Me.Container.BackColor = System.Drawing.Color.White
        Me.Container.Controls.Add(Me.GroupBox4)
        Me.Container.Controls.Add(Me.GroupBox3)
        Me.Container.Controls.Add(Me.GroupBox2)
        Me.Container.Location = New System.Drawing.Point(12, 12)
        Me.Container.Name = "Container"
        Me.Container.Size = New System.Drawing.Size(549, 399)
        Me.Container.TabIndex = 7
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.Other1)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 400)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(512, 188)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Other Info"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Installed1)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 206)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(512, 188)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Installed Software"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.OS1)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(512, 188)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "OS Info"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(492, 412)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 11)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "cynevex.org"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(573, 426)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Container)
        Me.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "High Info"
        Me.OS1.ResumeLayout(False)
        Me.OS1.PerformLayout()
        Me.Other1.ResumeLayout(False)
        Me.Other1.PerformLayout()
        Me.Container.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OS1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OS As System.Windows.Forms.Label
    Friend WithEvents Other As System.Windows.Forms.Label
    Friend WithEvents Installed1 As System.Windows.Forms.ListView
    Friend WithEvents Other1 As System.Windows.Forms.Panel
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Container As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
