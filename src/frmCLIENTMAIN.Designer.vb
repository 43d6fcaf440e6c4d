<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCLIENTMAIN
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
        Me.btnMOVIES = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnRENT = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BunifuGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BunifuGradientPanel1
        '
        Me.BunifuGradientPanel1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel1)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnMOVIES)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnRENT)
        Me.BunifuGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BunifuGradientPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuGradientPanel1.GradientBottomLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientBottomRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BunifuGradientPanel1.Name = "BunifuGradientPanel1"
        Me.BunifuGradientPanel1.Quality = 10
        Me.BunifuGradientPanel1.Size = New System.Drawing.Size(360, 240)
        Me.BunifuGradientPanel1.TabIndex = 3
        '
        'BunifuCustomLabel1
        '
        Me.BunifuCustomLabel1.AutoSize = True
        Me.BunifuCustomLabel1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuCustomLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel1.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel1.Location = New System.Drawing.Point(135, 20)
        Me.BunifuCustomLabel1.Name = "BunifuCustomLabel1"
        Me.BunifuCustomLabel1.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel1.TabIndex = 0
        Me.BunifuCustomLabel1.Text = "Welcome"
        '
        'btnMOVIES
        '
        Me.btnMOVIES.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnMOVIES.BackColor = System.Drawing.Color.SeaGreen
        Me.btnMOVIES.ButtonText = "      Movies"
        Me.btnMOVIES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMOVIES.Location = New System.Drawing.Point(100, 75)
        Me.btnMOVIES.Name = "btnMOVIES"
        Me.btnMOVIES.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnMOVIES.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnMOVIES.OnHoverTextColor = System.Drawing.Color.White
        Me.btnMOVIES.Size = New System.Drawing.Size(157, 48)
        Me.btnMOVIES.TabIndex = 1
        Me.btnMOVIES.Textcolor = System.Drawing.Color.White
        '
        'btnRENT
        '
        Me.btnRENT.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnRENT.BackColor = System.Drawing.Color.SeaGreen
        Me.btnRENT.ButtonText = "       Rent"
        Me.btnRENT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRENT.Location = New System.Drawing.Point(100, 145)
        Me.btnRENT.Name = "btnRENT"
        Me.btnRENT.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnRENT.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnRENT.OnHoverTextColor = System.Drawing.Color.White
        Me.btnRENT.Size = New System.Drawing.Size(157, 48)
        Me.btnRENT.TabIndex = 2
        Me.btnRENT.Textcolor = System.Drawing.Color.White
        '
        'frmCLIENTMAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 240)
        Me.Controls.Add(Me.BunifuGradientPanel1)
        Me.Name = "frmCLIENTMAIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client"
        Me.BunifuGradientPanel1.ResumeLayout(False)
        Me.BunifuGradientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BunifuGradientPanel1 As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents BunifuCustomLabel1 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents btnMOVIES As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btnRENT As Bunifu.Framework.UI.BunifuFlatButton
End Class
