<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmsplash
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
        Me.lblname = New System.Windows.Forms.Label()
        Me.lblversion = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblname
        '
        Me.lblname.BackColor = System.Drawing.Color.Transparent
        Me.lblname.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold)
        Me.lblname.Location = New System.Drawing.Point(12, 60)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(296, 40)
        Me.lblname.TabIndex = 0
        Me.lblname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblversion
        '
        Me.lblversion.BackColor = System.Drawing.Color.Transparent
        Me.lblversion.Location = New System.Drawing.Point(12, 110)
        Me.lblversion.Name = "lblversion"
        Me.lblversion.Size = New System.Drawing.Size(296, 20)
        Me.lblversion.TabIndex = 1
        Me.lblversion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmsplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.ViKing_1._00.My.Resources.Resources.splashbackground
        Me.ClientSize = New System.Drawing.Size(320, 200)
        Me.Controls.Add(Me.lblversion)
        Me.Controls.Add(Me.lblname)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmsplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents lblversion As System.Windows.Forms.Label

End Class
