<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmabout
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
        Me.imglogo = New System.Windows.Forms.PictureBox()
        Me.lblname = New System.Windows.Forms.Label()
        Me.lblversion = New System.Windows.Forms.Label()
        Me.btnok = New System.Windows.Forms.Button()
        CType(Me.imglogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imglogo
        '
        Me.imglogo.Image = Global.ViKing_1._00.My.Resources.Resources.symbollogoicon
        Me.imglogo.Location = New System.Drawing.Point(12, 12)
        Me.imglogo.Name = "imglogo"
        Me.imglogo.Size = New System.Drawing.Size(66, 58)
        Me.imglogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imglogo.TabIndex = 0
        Me.imglogo.TabStop = False
        '
        'lblname
        '
        Me.lblname.Location = New System.Drawing.Point(90, 12)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(182, 20)
        Me.lblname.TabIndex = 1
        '
        'lblversion
        '
        Me.lblversion.Location = New System.Drawing.Point(90, 40)
        Me.lblversion.Name = "lblversion"
        Me.lblversion.Size = New System.Drawing.Size(182, 20)
        Me.lblversion.TabIndex = 2
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(197, 80)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(75, 23)
        Me.btnok.TabIndex = 3
        Me.btnok.Text = "OK"
        '
        'frmabout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 115)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.lblversion)
        Me.Controls.Add(Me.lblname)
        Me.Controls.Add(Me.imglogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmabout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About ViKing"
        CType(Me.imglogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imglogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents lblversion As System.Windows.Forms.Label
    Friend WithEvents btnok As System.Windows.Forms.Button

End Class
