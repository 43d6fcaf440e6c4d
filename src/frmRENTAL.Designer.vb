<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRENTAL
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
        Me.txtTran = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel3 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtIDBOY = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel4 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtTitle = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel5 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtDirect = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel6 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtQuant = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel7 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtFinalPrice = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.btnRENT = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.btnPAY = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BunifuGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BunifuGradientPanel1
        '
        Me.BunifuGradientPanel1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel1)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel2)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtTran)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel3)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtIDBOY)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel4)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtTitle)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel5)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtDirect)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel6)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtQuant)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel7)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtFinalPrice)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnRENT)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnPAY)
        Me.BunifuGradientPanel1.Controls.Add(Me.ListView1)
        Me.BunifuGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BunifuGradientPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuGradientPanel1.GradientBottomLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientBottomRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BunifuGradientPanel1.Name = "BunifuGradientPanel1"
        Me.BunifuGradientPanel1.Quality = 10
        Me.BunifuGradientPanel1.Size = New System.Drawing.Size(1000, 420)
        Me.BunifuGradientPanel1.TabIndex = 16
        '
        'BunifuCustomLabel1
        '
        Me.BunifuCustomLabel1.AutoSize = True
        Me.BunifuCustomLabel1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuCustomLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel1.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel1.Location = New System.Drawing.Point(440, 10)
        Me.BunifuCustomLabel1.Name = "BunifuCustomLabel1"
        Me.BunifuCustomLabel1.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel1.TabIndex = 0
        Me.BunifuCustomLabel1.Text = "Rent a Movie"
        '
        'BunifuCustomLabel2
        '
        Me.BunifuCustomLabel2.AutoSize = True
        Me.BunifuCustomLabel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel2.Location = New System.Drawing.Point(17, 50)
        Me.BunifuCustomLabel2.Name = "BunifuCustomLabel2"
        Me.BunifuCustomLabel2.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel2.TabIndex = 1
        Me.BunifuCustomLabel2.Text = "Transaction No."
        '
        'txtTran
        '
        Me.txtTran.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtTran.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtTran.ForeColor = System.Drawing.Color.White
        Me.txtTran.Location = New System.Drawing.Point(20, 69)
        Me.txtTran.Name = "txtTran"
        Me.txtTran.Size = New System.Drawing.Size(300, 22)
        Me.txtTran.TabIndex = 2
        Me.txtTran.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel3
        '
        Me.BunifuCustomLabel3.AutoSize = True
        Me.BunifuCustomLabel3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel3.Location = New System.Drawing.Point(17, 100)
        Me.BunifuCustomLabel3.Name = "BunifuCustomLabel3"
        Me.BunifuCustomLabel3.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel3.TabIndex = 3
        Me.BunifuCustomLabel3.Text = "Movie ID"
        '
        'txtIDBOY
        '
        Me.txtIDBOY.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtIDBOY.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtIDBOY.ForeColor = System.Drawing.Color.White
        Me.txtIDBOY.Location = New System.Drawing.Point(20, 119)
        Me.txtIDBOY.Name = "txtIDBOY"
        Me.txtIDBOY.Size = New System.Drawing.Size(300, 22)
        Me.txtIDBOY.TabIndex = 4
        Me.txtIDBOY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel4
        '
        Me.BunifuCustomLabel4.AutoSize = True
        Me.BunifuCustomLabel4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel4.Location = New System.Drawing.Point(17, 150)
        Me.BunifuCustomLabel4.Name = "BunifuCustomLabel4"
        Me.BunifuCustomLabel4.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel4.TabIndex = 5
        Me.BunifuCustomLabel4.Text = "Title"
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitle.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtTitle.ForeColor = System.Drawing.Color.White
        Me.txtTitle.Location = New System.Drawing.Point(20, 169)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(300, 22)
        Me.txtTitle.TabIndex = 6
        Me.txtTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel5
        '
        Me.BunifuCustomLabel5.AutoSize = True
        Me.BunifuCustomLabel5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel5.Location = New System.Drawing.Point(17, 200)
        Me.BunifuCustomLabel5.Name = "BunifuCustomLabel5"
        Me.BunifuCustomLabel5.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel5.TabIndex = 7
        Me.BunifuCustomLabel5.Text = "Details"
        '
        'txtDirect
        '
        Me.txtDirect.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtDirect.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtDirect.ForeColor = System.Drawing.Color.White
        Me.txtDirect.Location = New System.Drawing.Point(20, 219)
        Me.txtDirect.Name = "txtDirect"
        Me.txtDirect.Size = New System.Drawing.Size(300, 22)
        Me.txtDirect.TabIndex = 8
        Me.txtDirect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel6
        '
        Me.BunifuCustomLabel6.AutoSize = True
        Me.BunifuCustomLabel6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel6.Location = New System.Drawing.Point(17, 250)
        Me.BunifuCustomLabel6.Name = "BunifuCustomLabel6"
        Me.BunifuCustomLabel6.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel6.TabIndex = 9
        Me.BunifuCustomLabel6.Text = "Quantity"
        '
        'txtQuant
        '
        Me.txtQuant.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtQuant.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtQuant.ForeColor = System.Drawing.Color.White
        Me.txtQuant.Location = New System.Drawing.Point(20, 269)
        Me.txtQuant.Name = "txtQuant"
        Me.txtQuant.Size = New System.Drawing.Size(300, 22)
        Me.txtQuant.TabIndex = 10
        Me.txtQuant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel7
        '
        Me.BunifuCustomLabel7.AutoSize = True
        Me.BunifuCustomLabel7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel7.Location = New System.Drawing.Point(17, 300)
        Me.BunifuCustomLabel7.Name = "BunifuCustomLabel7"
        Me.BunifuCustomLabel7.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel7.TabIndex = 11
        Me.BunifuCustomLabel7.Text = "Price"
        '
        'txtFinalPrice
        '
        Me.txtFinalPrice.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtFinalPrice.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtFinalPrice.ForeColor = System.Drawing.Color.White
        Me.txtFinalPrice.Location = New System.Drawing.Point(20, 319)
        Me.txtFinalPrice.Name = "txtFinalPrice"
        Me.txtFinalPrice.Size = New System.Drawing.Size(300, 22)
        Me.txtFinalPrice.TabIndex = 12
        Me.txtFinalPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRENT
        '
        Me.btnRENT.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnRENT.BackColor = System.Drawing.Color.SeaGreen
        Me.btnRENT.ButtonText = "       RENT"
        Me.btnRENT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRENT.Location = New System.Drawing.Point(20, 355)
        Me.btnRENT.Name = "btnRENT"
        Me.btnRENT.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnRENT.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnRENT.OnHoverTextColor = System.Drawing.Color.White
        Me.btnRENT.Size = New System.Drawing.Size(145, 48)
        Me.btnRENT.TabIndex = 13
        Me.btnRENT.Textcolor = System.Drawing.Color.White
        '
        'btnPAY
        '
        Me.btnPAY.Activecolor = System.Drawing.Color.SeaGreen
        Me.btnPAY.BackColor = System.Drawing.Color.SeaGreen
        Me.btnPAY.ButtonText = "       PAY"
        Me.btnPAY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPAY.Location = New System.Drawing.Point(175, 355)
        Me.btnPAY.Name = "btnPAY"
        Me.btnPAY.Normalcolor = System.Drawing.Color.SeaGreen
        Me.btnPAY.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnPAY.OnHoverTextColor = System.Drawing.Color.White
        Me.btnPAY.Size = New System.Drawing.Size(145, 48)
        Me.btnPAY.TabIndex = 14
        Me.btnPAY.Textcolor = System.Drawing.Color.White
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(350, 55)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(620, 345)
        Me.ListView1.TabIndex = 15
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ID"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Transaction"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Title"
        Me.ColumnHeader3.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Details"
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Price"
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Quantity"
        Me.ColumnHeader6.Width = 100
        '
        'frmRENTAL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 420)
        Me.Controls.Add(Me.BunifuGradientPanel1)
        Me.Name = "frmRENTAL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rent"
        Me.BunifuGradientPanel1.ResumeLayout(False)
        Me.BunifuGradientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BunifuGradientPanel1 As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents BunifuCustomLabel1 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents BunifuCustomLabel2 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtTran As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel3 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtIDBOY As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel4 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtTitle As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel5 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtDirect As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel6 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtQuant As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel7 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtFinalPrice As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents btnRENT As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents btnPAY As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
End Class
