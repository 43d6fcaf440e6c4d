<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMAIN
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
        Me.BunifuGradientPanel1 = New Bunifu.Framework.UI.BunifuGradientPanel()
        Me.BunifuCustomLabel1 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.btnLOGIN = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnSIGNUP = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnADMIN = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BunifuGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BunifuGradientPanel1
        '
        Me.BunifuGradientPanel1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel1)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnLOGIN)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnSIGNUP)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnADMIN)
        Me.BunifuGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BunifuGradientPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuGradientPanel1.GradientBottomLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientBottomRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BunifuGradientPanel1.Name = "BunifuGradientPanel1"
        Me.BunifuGradientPanel1.Quality = 10
        Me.BunifuGradientPanel1.Size = New System.Drawing.Size(360, 300)
        Me.BunifuGradientPanel1.TabIndex = 4
        '
        'BunifuCustomLabel1
        '
        Me.BunifuCustomLabel1.AutoSize = True
        Me.BunifuCustomLabel1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuCustomLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel1.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel1.Location = New System.Drawing.Point(80, 20)
        Me.BunifuCustomLabel1.Name = "BunifuCustomLabel1"
        Me.BunifuCustomLabel1.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel1.TabIndex = 0
        Me.BunifuCustomLabel1.Text = "Video Rental System"
        '
        'btnLOGIN
        '
        Me.btnLOGIN.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnLOGIN.BackColor = System.Drawing.Color.SeaGreen
        Me.btnLOGIN.ButtonText = "      Log In"
        Me.btnLOGIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLOGIN.Location = New System.Drawing.Point(100, 75)
        Me.btnLOGIN.Name = "btnLOGIN"
        Me.btnLOGIN.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnLOGIN.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnLOGIN.OnHoverTextColor = System.Drawing.Color.White
        Me.btnLOGIN.Size = New System.Drawing.Size(157, 48)
        Me.btnLOGIN.TabIndex = 1
        Me.btnLOGIN.Textcolor = System.Drawing.Color.White
        '
        'btnSIGNUP
        '
        Me.btnSIGNUP.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnSIGNUP.BackColor = System.Drawing.Color.SeaGreen
        Me.btnSIGNUP.ButtonText = "      Sign Up"
        Me.btnSIGNUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSIGNUP.Location = New System.Drawing.Point(100, 135)
        Me.btnSIGNUP.Name = "btnSIGNUP"
        Me.btnSIGNUP.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnSIGNUP.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnSIGNUP.OnHoverTextColor = System.Drawing.Color.White
        Me.btnSIGNUP.Size = New System.Drawing.Size(157, 48)
        Me.btnSIGNUP.TabIndex = 2
        Me.btnSIGNUP.Textcolor = System.Drawing.Color.White
        '
        'btnADMIN
        '
        Me.btnADMIN.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnADMIN.BackColor = System.Drawing.Color.SeaGreen
        Me.btnADMIN.ButtonText = "       Admin"
        Me.btnADMIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnADMIN.Location = New System.Drawing.Point(100, 195)
        Me.btnADMIN.Name = "btnADMIN"
        Me.btnADMIN.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnADMIN.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnADMIN.OnHoverTextColor = System.Drawing.Color.White
        Me.btnADMIN.Size = New System.Drawing.Size(157, 48)
        Me.btnADMIN.TabIndex = 3
        Me.btnADMIN.Textcolor = System.Drawing.Color.White
        '
        'frmMAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 300)
        Me.Controls.Add(Me.BunifuGradientPanel1)
        Me.Name = "frmMAIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Video Rental System"
        Me.BunifuGradientPanel1.ResumeLayout(False)
        Me.BunifuGradientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BunifuGradientPanel1 As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents BunifuCustomLabel1 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents btnLOGIN As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btnSIGNUP As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btnADMIN As Bunifu.Framework.UI.BunifuFlatButton
End Class
