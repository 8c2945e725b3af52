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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.cmsgeneral = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AboutViKingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShutDownVikingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.imglogo = New System.Windows.Forms.PictureBox()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsgeneral.SuspendLayout()
        CType(Me.imglogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(996, 582)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://www.youtube.com/xl", System.UriKind.Absolute)
        '
        'cmsgeneral
        '
        Me.cmsgeneral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripSeparator2, Me.ToolStripMenuItem1, Me.ToolStripSeparator1, Me.ToolStripMenuItem3, Me.ToolStripMenuItem2, Me.AboutViKingToolStripMenuItem, Me.ShutDownVikingToolStripMenuItem})
        Me.cmsgeneral.Name = "cmsgeneral"
        Me.cmsgeneral.Size = New System.Drawing.Size(164, 170)
        '
        'AboutViKingToolStripMenuItem
        '
        Me.AboutViKingToolStripMenuItem.Name = "AboutViKingToolStripMenuItem"
        Me.AboutViKingToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AboutViKingToolStripMenuItem.Text = "About ViKing"
        '
        'ShutDownVikingToolStripMenuItem
        '
        Me.ShutDownVikingToolStripMenuItem.Name = "ShutDownVikingToolStripMenuItem"
        Me.ShutDownVikingToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ShutDownVikingToolStripMenuItem.Text = "Shut down"
        '
        'imglogo
        '
        Me.imglogo.BackColor = System.Drawing.Color.Transparent
        Me.imglogo.BackgroundImage = Global.ViKing_1._00.My.Resources.Resources.splashbackground
        Me.imglogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.imglogo.ContextMenuStrip = Me.cmsgeneral
        Me.imglogo.Image = Global.ViKing_1._00.My.Resources.Resources.symbollogoicon
        Me.imglogo.Location = New System.Drawing.Point(3, 0)
        Me.imglogo.Name = "imglogo"
        Me.imglogo.Size = New System.Drawing.Size(66, 58)
        Me.imglogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imglogo.TabIndex = 2
        Me.imglogo.TabStop = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem1.Text = "Refresh"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(160, 6)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripSeparator1.Text = "Back"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem3.Text = "Forward"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(160, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem4.Text = "Hide ViKing logo"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 582)
        Me.Controls.Add(Me.imglogo)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ViKing"
        Me.cmsgeneral.ResumeLayout(False)
        CType(Me.imglogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents cmsgeneral As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AboutViKingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShutDownVikingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imglogo As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator

End Class
