<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSIGNUP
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
        Me.txtFname = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel3 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtLname = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel4 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtUser = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel5 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtPass = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel6 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtEmail = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel7 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtAddress = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel8 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.msktxtNumber = New System.Windows.Forms.MaskedTextBox()
        Me.BunifuCustomLabel9 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtCity = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.btnSAVE = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnCLEAR = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BunifuGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BunifuGradientPanel1
        '
        Me.BunifuGradientPanel1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel1)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel2)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtFname)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel3)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtLname)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel4)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtUser)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel5)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtPass)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel6)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtEmail)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel7)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtAddress)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel8)
        Me.BunifuGradientPanel1.Controls.Add(Me.msktxtNumber)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel9)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtCity)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnSAVE)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnCLEAR)
        Me.BunifuGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BunifuGradientPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuGradientPanel1.GradientBottomLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientBottomRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BunifuGradientPanel1.Name = "BunifuGradientPanel1"
        Me.BunifuGradientPanel1.Quality = 10
        Me.BunifuGradientPanel1.Size = New System.Drawing.Size(400, 560)
        Me.BunifuGradientPanel1.TabIndex = 19
        '
        'BunifuCustomLabel1
        '
        Me.BunifuCustomLabel1.AutoSize = True
        Me.BunifuCustomLabel1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuCustomLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel1.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel1.Location = New System.Drawing.Point(155, 15)
        Me.BunifuCustomLabel1.Name = "BunifuCustomLabel1"
        Me.BunifuCustomLabel1.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel1.TabIndex = 0
        Me.BunifuCustomLabel1.Text = "Sign Up"
        '
        'BunifuCustomLabel2
        '
        Me.BunifuCustomLabel2.AutoSize = True
        Me.BunifuCustomLabel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel2.Location = New System.Drawing.Point(47, 55)
        Me.BunifuCustomLabel2.Name = "BunifuCustomLabel2"
        Me.BunifuCustomLabel2.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel2.TabIndex = 1
        Me.BunifuCustomLabel2.Text = "First Name"
        '
        'txtFname
        '
        Me.txtFname.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtFname.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtFname.ForeColor = System.Drawing.Color.White
        Me.txtFname.Location = New System.Drawing.Point(50, 74)
        Me.txtFname.Name = "txtFname"
        Me.txtFname.Size = New System.Drawing.Size(300, 22)
        Me.txtFname.TabIndex = 2
        Me.txtFname.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel3
        '
        Me.BunifuCustomLabel3.AutoSize = True
        Me.BunifuCustomLabel3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel3.Location = New System.Drawing.Point(47, 105)
        Me.BunifuCustomLabel3.Name = "BunifuCustomLabel3"
        Me.BunifuCustomLabel3.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel3.TabIndex = 3
        Me.BunifuCustomLabel3.Text = "Last Name"
        '
        'txtLname
        '
        Me.txtLname.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtLname.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtLname.ForeColor = System.Drawing.Color.White
        Me.txtLname.Location = New System.Drawing.Point(50, 124)
        Me.txtLname.Name = "txtLname"
        Me.txtLname.Size = New System.Drawing.Size(300, 22)
        Me.txtLname.TabIndex = 4
        Me.txtLname.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel4
        '
        Me.BunifuCustomLabel4.AutoSize = True
        Me.BunifuCustomLabel4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel4.Location = New System.Drawing.Point(47, 155)
        Me.BunifuCustomLabel4.Name = "BunifuCustomLabel4"
        Me.BunifuCustomLabel4.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel4.TabIndex = 5
        Me.BunifuCustomLabel4.Text = "Username"
        '
        'txtUser
        '
        Me.txtUser.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtUser.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtUser.ForeColor = System.Drawing.Color.White
        Me.txtUser.Location = New System.Drawing.Point(50, 174)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(300, 22)
        Me.txtUser.TabIndex = 6
        Me.txtUser.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel5
        '
        Me.BunifuCustomLabel5.AutoSize = True
        Me.BunifuCustomLabel5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel5.Location = New System.Drawing.Point(47, 205)
        Me.BunifuCustomLabel5.Name = "BunifuCustomLabel5"
        Me.BunifuCustomLabel5.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel5.TabIndex = 7
        Me.BunifuCustomLabel5.Text = "Password"
        '
        'txtPass
        '
        Me.txtPass.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtPass.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtPass.ForeColor = System.Drawing.Color.White
        Me.txtPass.Location = New System.Drawing.Point(50, 224)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.Size = New System.Drawing.Size(300, 22)
        Me.txtPass.TabIndex = 8
        Me.txtPass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel6
        '
        Me.BunifuCustomLabel6.AutoSize = True
        Me.BunifuCustomLabel6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel6.Location = New System.Drawing.Point(47, 255)
        Me.BunifuCustomLabel6.Name = "BunifuCustomLabel6"
        Me.BunifuCustomLabel6.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel6.TabIndex = 9
        Me.BunifuCustomLabel6.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtEmail.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtEmail.ForeColor = System.Drawing.Color.White
        Me.txtEmail.Location = New System.Drawing.Point(50, 274)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(300, 22)
        Me.txtEmail.TabIndex = 10
        Me.txtEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel7
        '
        Me.BunifuCustomLabel7.AutoSize = True
        Me.BunifuCustomLabel7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel7.Location = New System.Drawing.Point(47, 305)
        Me.BunifuCustomLabel7.Name = "BunifuCustomLabel7"
        Me.BunifuCustomLabel7.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel7.TabIndex = 11
        Me.BunifuCustomLabel7.Text = "Address"
        '
        'txtAddress
        '
        Me.txtAddress.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtAddress.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtAddress.ForeColor = System.Drawing.Color.White
        Me.txtAddress.Location = New System.Drawing.Point(50, 324)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(300, 22)
        Me.txtAddress.TabIndex = 12
        Me.txtAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel8
        '
        Me.BunifuCustomLabel8.AutoSize = True
        Me.BunifuCustomLabel8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel8.Location = New System.Drawing.Point(47, 355)
        Me.BunifuCustomLabel8.Name = "BunifuCustomLabel8"
        Me.BunifuCustomLabel8.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel8.TabIndex = 13
        Me.BunifuCustomLabel8.Text = "Contact Number"
        '
        'msktxtNumber
        '
        Me.msktxtNumber.BackColor = System.Drawing.Color.DarkSlateGray
        Me.msktxtNumber.ForeColor = System.Drawing.Color.White
        Me.msktxtNumber.Mask = "0000000000"
        Me.msktxtNumber.Location = New System.Drawing.Point(50, 374)
        Me.msktxtNumber.Name = "msktxtNumber"
        Me.msktxtNumber.Size = New System.Drawing.Size(300, 22)
        Me.msktxtNumber.TabIndex = 14
        Me.msktxtNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel9
        '
        Me.BunifuCustomLabel9.AutoSize = True
        Me.BunifuCustomLabel9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel9.Location = New System.Drawing.Point(47, 405)
        Me.BunifuCustomLabel9.Name = "BunifuCustomLabel9"
        Me.BunifuCustomLabel9.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel9.TabIndex = 15
        Me.BunifuCustomLabel9.Text = "City"
        '
        'txtCity
        '
        Me.txtCity.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtCity.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtCity.ForeColor = System.Drawing.Color.White
        Me.txtCity.Location = New System.Drawing.Point(50, 424)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(300, 22)
        Me.txtCity.TabIndex = 16
        Me.txtCity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnSAVE
        '
        Me.btnSAVE.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnSAVE.BackColor = System.Drawing.Color.SeaGreen
        Me.btnSAVE.ButtonText = "       SAVE"
        Me.btnSAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSAVE.Location = New System.Drawing.Point(40, 480)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnSAVE.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnSAVE.OnHoverTextColor = System.Drawing.Color.White
        Me.btnSAVE.Size = New System.Drawing.Size(150, 48)
        Me.btnSAVE.TabIndex = 17
        Me.btnSAVE.Textcolor = System.Drawing.Color.White
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnCLEAR.BackColor = System.Drawing.Color.SeaGreen
        Me.btnCLEAR.ButtonText = "      CLEAR"
        Me.btnCLEAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLEAR.Location = New System.Drawing.Point(210, 480)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnCLEAR.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnCLEAR.OnHoverTextColor = System.Drawing.Color.White
        Me.btnCLEAR.Size = New System.Drawing.Size(150, 48)
        Me.btnCLEAR.TabIndex = 18
        Me.btnCLEAR.Textcolor = System.Drawing.Color.White
        '
        'frmSIGNUP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 560)
        Me.Controls.Add(Me.BunifuGradientPanel1)
        Me.Name = "frmSIGNUP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sign Up"
        Me.BunifuGradientPanel1.ResumeLayout(False)
        Me.BunifuGradientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BunifuGradientPanel1 As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents BunifuCustomLabel1 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents BunifuCustomLabel2 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtFname As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel3 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtLname As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel4 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtUser As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel5 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtPass As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel6 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtEmail As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel7 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtAddress As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel8 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents msktxtNumber As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BunifuCustomLabel9 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtCity As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents btnSAVE As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btnCLEAR As Bunifu.Framework.UI.BunifuFlatButton
End Class
