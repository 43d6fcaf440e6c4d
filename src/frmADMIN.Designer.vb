<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmADMIN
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
        Me.BunifuCustomLabel2 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtUser = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel3 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtPass = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.btnLOGIN = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnINVENTORY = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnADDSTOCK = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnUPDATESTOCK = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnCUSTOMERS = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnDELETE = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnTRANSACTIONS = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BunifuGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BunifuGradientPanel1
        '
        Me.BunifuGradientPanel1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel1)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel2)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtUser)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel3)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtPass)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnLOGIN)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnINVENTORY)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnADDSTOCK)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnUPDATESTOCK)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnCUSTOMERS)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnDELETE)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnTRANSACTIONS)
        Me.BunifuGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BunifuGradientPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuGradientPanel1.GradientBottomLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientBottomRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BunifuGradientPanel1.Name = "BunifuGradientPanel1"
        Me.BunifuGradientPanel1.Quality = 10
        Me.BunifuGradientPanel1.Size = New System.Drawing.Size(520, 420)
        Me.BunifuGradientPanel1.TabIndex = 12
        '
        'BunifuCustomLabel1
        '
        Me.BunifuCustomLabel1.AutoSize = True
        Me.BunifuCustomLabel1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuCustomLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel1.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel1.Location = New System.Drawing.Point(195, 15)
        Me.BunifuCustomLabel1.Name = "BunifuCustomLabel1"
        Me.BunifuCustomLabel1.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel1.TabIndex = 0
        Me.BunifuCustomLabel1.Text = "Administrator"
        '
        'BunifuCustomLabel2
        '
        Me.BunifuCustomLabel2.AutoSize = True
        Me.BunifuCustomLabel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel2.Location = New System.Drawing.Point(107, 60)
        Me.BunifuCustomLabel2.Name = "BunifuCustomLabel2"
        Me.BunifuCustomLabel2.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel2.TabIndex = 1
        Me.BunifuCustomLabel2.Text = "Username"
        '
        'txtUser
        '
        Me.txtUser.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtUser.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtUser.ForeColor = System.Drawing.Color.White
        Me.txtUser.Location = New System.Drawing.Point(110, 79)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(300, 22)
        Me.txtUser.TabIndex = 2
        Me.txtUser.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel3
        '
        Me.BunifuCustomLabel3.AutoSize = True
        Me.BunifuCustomLabel3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel3.Location = New System.Drawing.Point(107, 110)
        Me.BunifuCustomLabel3.Name = "BunifuCustomLabel3"
        Me.BunifuCustomLabel3.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel3.TabIndex = 3
        Me.BunifuCustomLabel3.Text = "Password"
        '
        'txtPass
        '
        Me.txtPass.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtPass.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtPass.ForeColor = System.Drawing.Color.White
        Me.txtPass.Location = New System.Drawing.Point(110, 129)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPass.Size = New System.Drawing.Size(300, 22)
        Me.txtPass.TabIndex = 4
        Me.txtPass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnLOGIN
        '
        Me.btnLOGIN.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnLOGIN.BackColor = System.Drawing.Color.SeaGreen
        Me.btnLOGIN.ButtonText = "      LOG IN"
        Me.btnLOGIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLOGIN.Location = New System.Drawing.Point(180, 170)
        Me.btnLOGIN.Name = "btnLOGIN"
        Me.btnLOGIN.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnLOGIN.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnLOGIN.OnHoverTextColor = System.Drawing.Color.White
        Me.btnLOGIN.Size = New System.Drawing.Size(157, 48)
        Me.btnLOGIN.TabIndex = 5
        Me.btnLOGIN.Textcolor = System.Drawing.Color.White
        '
        'btnINVENTORY
        '
        Me.btnINVENTORY.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnINVENTORY.BackColor = System.Drawing.Color.SeaGreen
        Me.btnINVENTORY.ButtonText = "     Inventory"
        Me.btnINVENTORY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnINVENTORY.Location = New System.Drawing.Point(10, 250)
        Me.btnINVENTORY.Name = "btnINVENTORY"
        Me.btnINVENTORY.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnINVENTORY.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnINVENTORY.OnHoverTextColor = System.Drawing.Color.White
        Me.btnINVENTORY.Size = New System.Drawing.Size(157, 48)
        Me.btnINVENTORY.TabIndex = 6
        Me.btnINVENTORY.Textcolor = System.Drawing.Color.White
        '
        'btnADDSTOCK
        '
        Me.btnADDSTOCK.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnADDSTOCK.BackColor = System.Drawing.Color.SeaGreen
        Me.btnADDSTOCK.ButtonText = "     Add Stock"
        Me.btnADDSTOCK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnADDSTOCK.Location = New System.Drawing.Point(180, 250)
        Me.btnADDSTOCK.Name = "btnADDSTOCK"
        Me.btnADDSTOCK.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnADDSTOCK.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnADDSTOCK.OnHoverTextColor = System.Drawing.Color.White
        Me.btnADDSTOCK.Size = New System.Drawing.Size(157, 48)
        Me.btnADDSTOCK.TabIndex = 7
        Me.btnADDSTOCK.Textcolor = System.Drawing.Color.White
        '
        'btnUPDATESTOCK
        '
        Me.btnUPDATESTOCK.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnUPDATESTOCK.BackColor = System.Drawing.Color.SeaGreen
        Me.btnUPDATESTOCK.ButtonText = "   Update Stock"
        Me.btnUPDATESTOCK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUPDATESTOCK.Location = New System.Drawing.Point(350, 250)
        Me.btnUPDATESTOCK.Name = "btnUPDATESTOCK"
        Me.btnUPDATESTOCK.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnUPDATESTOCK.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnUPDATESTOCK.OnHoverTextColor = System.Drawing.Color.White
        Me.btnUPDATESTOCK.Size = New System.Drawing.Size(157, 48)
        Me.btnUPDATESTOCK.TabIndex = 8
        Me.btnUPDATESTOCK.Textcolor = System.Drawing.Color.White
        '
        'btnCUSTOMERS
        '
        Me.btnCUSTOMERS.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnCUSTOMERS.BackColor = System.Drawing.Color.SeaGreen
        Me.btnCUSTOMERS.ButtonText = "     Customers"
        Me.btnCUSTOMERS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCUSTOMERS.Location = New System.Drawing.Point(10, 320)
        Me.btnCUSTOMERS.Name = "btnCUSTOMERS"
        Me.btnCUSTOMERS.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnCUSTOMERS.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnCUSTOMERS.OnHoverTextColor = System.Drawing.Color.White
        Me.btnCUSTOMERS.Size = New System.Drawing.Size(157, 48)
        Me.btnCUSTOMERS.TabIndex = 9
        Me.btnCUSTOMERS.Textcolor = System.Drawing.Color.White
        '
        'btnDELETE
        '
        Me.btnDELETE.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnDELETE.BackColor = System.Drawing.Color.SeaGreen
        Me.btnDELETE.ButtonText = "  Delete Customer"
        Me.btnDELETE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDELETE.Location = New System.Drawing.Point(180, 320)
        Me.btnDELETE.Name = "btnDELETE"
        Me.btnDELETE.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnDELETE.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnDELETE.OnHoverTextColor = System.Drawing.Color.White
        Me.btnDELETE.Size = New System.Drawing.Size(157, 48)
        Me.btnDELETE.TabIndex = 10
        Me.btnDELETE.Textcolor = System.Drawing.Color.White
        '
        'btnTRANSACTIONS
        '
        Me.btnTRANSACTIONS.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnTRANSACTIONS.BackColor = System.Drawing.Color.SeaGreen
        Me.btnTRANSACTIONS.ButtonText = "   Transactions"
        Me.btnTRANSACTIONS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTRANSACTIONS.Location = New System.Drawing.Point(350, 320)
        Me.btnTRANSACTIONS.Name = "btnTRANSACTIONS"
        Me.btnTRANSACTIONS.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnTRANSACTIONS.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnTRANSACTIONS.OnHoverTextColor = System.Drawing.Color.White
        Me.btnTRANSACTIONS.Size = New System.Drawing.Size(157, 48)
        Me.btnTRANSACTIONS.TabIndex = 11
        Me.btnTRANSACTIONS.Textcolor = System.Drawing.Color.White
        '
        'frmADMIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 420)
        Me.Controls.Add(Me.BunifuGradientPanel1)
        Me.Name = "frmADMIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Administrator"
        Me.BunifuGradientPanel1.ResumeLayout(False)
        Me.BunifuGradientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BunifuGradientPanel1 As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents BunifuCustomLabel1 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents BunifuCustomLabel2 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtUser As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel3 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtPass As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents btnLOGIN As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btnINVENTORY As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btnADDSTOCK As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btnUPDATESTOCK As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btnCUSTOMERS As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btnDELETE As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btnTRANSACTIONS As Bunifu.Framework.UI.BunifuFlatButton
End Class
