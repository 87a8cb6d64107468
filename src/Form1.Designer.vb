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
        Me.PWindow = New System.Windows.Forms.Panel()
        Me.PContent = New System.Windows.Forms.Panel()
        Me.PTitlePan = New System.Windows.Forms.Panel()
        Me.BHome = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PWindow.SuspendLayout()
        Me.PContent.SuspendLayout()
        Me.PTitlePan.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PWindow
        '
        Me.PWindow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PWindow.BackColor = System.Drawing.Color.White
        Me.PWindow.Controls.Add(Me.PContent)
        Me.PWindow.Controls.Add(Me.PTitlePan)
        Me.PWindow.Location = New System.Drawing.Point(185, 80)
        Me.PWindow.Name = "PWindow"
        Me.PWindow.Size = New System.Drawing.Size(616, 418)
        Me.PWindow.TabIndex = 1
        '
        'PContent
        '
        Me.PContent.BackColor = System.Drawing.SystemColors.Control
        Me.PContent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PContent.Controls.Add(Me.Label2)
        Me.PContent.Controls.Add(Me.PictureBox1)
        Me.PContent.Controls.Add(Me.Button2)
        Me.PContent.Controls.Add(Me.Button1)
        Me.PContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PContent.Location = New System.Drawing.Point(0, 26)
        Me.PContent.Name = "PContent"
        Me.PContent.Size = New System.Drawing.Size(616, 392)
        Me.PContent.TabIndex = 1
        '
        'PTitlePan
        '
        Me.PTitlePan.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PTitlePan.Controls.Add(Me.Label1)
        Me.PTitlePan.Controls.Add(Me.BHome)
        Me.PTitlePan.Dock = System.Windows.Forms.DockStyle.Top
        Me.PTitlePan.Location = New System.Drawing.Point(0, 0)
        Me.PTitlePan.Name = "PTitlePan"
        Me.PTitlePan.Size = New System.Drawing.Size(616, 26)
        Me.PTitlePan.TabIndex = 0
        '
        'BHome
        '
        Me.BHome.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BHome.AutoSize = True
        Me.BHome.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BHome.Location = New System.Drawing.Point(590, 0)
        Me.BHome.Name = "BHome"
        Me.BHome.Size = New System.Drawing.Size(26, 25)
        Me.BHome.TabIndex = 1
        Me.BHome.Text = "X"
        Me.BHome.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "FlogOS Updater"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(264, 310)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 25)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Yes - install"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.AutoSize = True
        Me.Button2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(264, 341)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 25)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.IMG_0844
        Me.PictureBox1.Image = My.Resources.Resources.FlogICON
        Me.PictureBox1.Location = New System.Drawing.Point(137, 45)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(364, 174)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(159, 222)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(307, 40)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Ready to install FlogOS?"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(993, 582)
        Me.Controls.Add(Me.PWindow)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Flog Updater"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PWindow.ResumeLayout(False)
        Me.PContent.ResumeLayout(False)
        Me.PContent.PerformLayout()
        Me.PTitlePan.ResumeLayout(False)
        Me.PTitlePan.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PWindow As Panel
    Friend WithEvents PContent As Panel
    Friend WithEvents PTitlePan As Panel
    Friend WithEvents BHome As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
End Class
