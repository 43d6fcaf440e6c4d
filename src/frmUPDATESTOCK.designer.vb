<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUPDATESTOCK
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUPDATESTOCK))
        Me.txtPrice = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel11 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtQUANTITY = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuGradientPanel1 = New Bunifu.Framework.UI.BunifuGradientPanel()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BunifuCustomLabel10 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.BunifuCustomLabel8 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.dtpEXPIRATION = New System.Windows.Forms.DateTimePicker()
        Me.dtpRELEASED = New System.Windows.Forms.DateTimePicker()
        Me.BunifuCustomLabel6 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.cmbRATING = New System.Windows.Forms.ComboBox()
        Me.BunifuCustomLabel3 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.cmbGENRE = New System.Windows.Forms.ComboBox()
        Me.btnSAVE = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BunifuCustomLabel9 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtACTORS = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.txtDIRECTOR = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel7 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.BunifuCustomLabel5 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtTITLE = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel4 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.BunifuCustomLabel2 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtID = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuCustomLabel1 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.BunifuGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPrice
        '
        Me.txtPrice.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtPrice.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrice.ForeColor = System.Drawing.Color.White
        Me.txtPrice.Location = New System.Drawing.Point(434, 246)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(372, 22)
        Me.txtPrice.TabIndex = 43
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel11
        '
        Me.BunifuCustomLabel11.AutoSize = True
        Me.BunifuCustomLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel11.Location = New System.Drawing.Point(431, 223)
        Me.BunifuCustomLabel11.Name = "BunifuCustomLabel11"
        Me.BunifuCustomLabel11.Size = New System.Drawing.Size(39, 16)
        Me.BunifuCustomLabel11.TabIndex = 42
        Me.BunifuCustomLabel11.Text = "Price"
        '
        'txtQUANTITY
        '
        Me.txtQUANTITY.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtQUANTITY.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtQUANTITY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQUANTITY.ForeColor = System.Drawing.Color.White
        Me.txtQUANTITY.Location = New System.Drawing.Point(434, 186)
        Me.txtQUANTITY.Name = "txtQUANTITY"
        Me.txtQUANTITY.Size = New System.Drawing.Size(372, 22)
        Me.txtQUANTITY.TabIndex = 40
        Me.txtQUANTITY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuGradientPanel1
        '
        Me.BunifuGradientPanel1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.BackgroundImage = CType(resources.GetObject("BunifuGradientPanel1.BackgroundImage"), System.Drawing.Image)
        Me.BunifuGradientPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BunifuGradientPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BunifuGradientPanel1.Controls.Add(Me.ListView1)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtPrice)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel11)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtQUANTITY)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel10)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel8)
        Me.BunifuGradientPanel1.Controls.Add(Me.dtpEXPIRATION)
        Me.BunifuGradientPanel1.Controls.Add(Me.dtpRELEASED)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel6)
        Me.BunifuGradientPanel1.Controls.Add(Me.cmbRATING)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel3)
        Me.BunifuGradientPanel1.Controls.Add(Me.cmbGENRE)
        Me.BunifuGradientPanel1.Controls.Add(Me.btnSAVE)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel9)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtACTORS)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtDIRECTOR)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel7)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel5)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtTITLE)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel4)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel2)
        Me.BunifuGradientPanel1.Controls.Add(Me.txtID)
        Me.BunifuGradientPanel1.Controls.Add(Me.BunifuCustomLabel1)
        Me.BunifuGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BunifuGradientPanel1.GradientBottomLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientBottomRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopLeft = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.GradientTopRight = System.Drawing.Color.DarkSlateGray
        Me.BunifuGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BunifuGradientPanel1.Name = "BunifuGradientPanel1"
        Me.BunifuGradientPanel1.Quality = 10
        Me.BunifuGradientPanel1.Size = New System.Drawing.Size(1012, 587)
        Me.BunifuGradientPanel1.TabIndex = 3
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(25, 350)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(965, 157)
        Me.ListView1.TabIndex = 44
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ID"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Title"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Genre"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Actor"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Director"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Rate"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Quantity"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Date Expiration"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Date Released"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Price"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader10.Width = 100
        '
        'BunifuCustomLabel10
        '
        Me.BunifuCustomLabel10.AutoSize = True
        Me.BunifuCustomLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel10.Location = New System.Drawing.Point(431, 280)
        Me.BunifuCustomLabel10.Name = "BunifuCustomLabel10"
        Me.BunifuCustomLabel10.Size = New System.Drawing.Size(99, 16)
        Me.BunifuCustomLabel10.TabIndex = 39
        Me.BunifuCustomLabel10.Text = "Date Expiration"
        '
        'BunifuCustomLabel8
        '
        Me.BunifuCustomLabel8.AutoSize = True
        Me.BunifuCustomLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel8.Location = New System.Drawing.Point(25, 280)
        Me.BunifuCustomLabel8.Name = "BunifuCustomLabel8"
        Me.BunifuCustomLabel8.Size = New System.Drawing.Size(100, 16)
        Me.BunifuCustomLabel8.TabIndex = 38
        Me.BunifuCustomLabel8.Text = "Date Released"
        '
        'dtpEXPIRATION
        '
        Me.dtpEXPIRATION.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpEXPIRATION.CalendarMonthBackground = System.Drawing.Color.DarkSlateGray
        Me.dtpEXPIRATION.CalendarTitleBackColor = System.Drawing.Color.DarkSlateGray
        Me.dtpEXPIRATION.CustomFormat = "yyyy-MM-dd"
        Me.dtpEXPIRATION.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpEXPIRATION.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEXPIRATION.Location = New System.Drawing.Point(434, 300)
        Me.dtpEXPIRATION.Name = "dtpEXPIRATION"
        Me.dtpEXPIRATION.Size = New System.Drawing.Size(372, 22)
        Me.dtpEXPIRATION.TabIndex = 37
        Me.dtpEXPIRATION.Value = New Date(2017, 9, 12, 0, 0, 0, 0)
        '
        'dtpRELEASED
        '
        Me.dtpRELEASED.CalendarMonthBackground = System.Drawing.Color.DarkSlateGray
        Me.dtpRELEASED.CalendarTitleBackColor = System.Drawing.Color.DarkSlateGray
        Me.dtpRELEASED.CustomFormat = "yyyy-MM-dd"
        Me.dtpRELEASED.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpRELEASED.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRELEASED.Location = New System.Drawing.Point(28, 299)
        Me.dtpRELEASED.Name = "dtpRELEASED"
        Me.dtpRELEASED.Size = New System.Drawing.Size(372, 22)
        Me.dtpRELEASED.TabIndex = 36
        Me.dtpRELEASED.Value = New Date(2017, 9, 12, 0, 0, 0, 0)
        '
        'BunifuCustomLabel6
        '
        Me.BunifuCustomLabel6.AutoSize = True
        Me.BunifuCustomLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel6.Location = New System.Drawing.Point(431, 163)
        Me.BunifuCustomLabel6.Name = "BunifuCustomLabel6"
        Me.BunifuCustomLabel6.Size = New System.Drawing.Size(56, 16)
        Me.BunifuCustomLabel6.TabIndex = 33
        Me.BunifuCustomLabel6.Text = "Quantity"
        '
        'cmbRATING
        '
        Me.cmbRATING.BackColor = System.Drawing.Color.DarkSlateGray
        Me.cmbRATING.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRATING.ForeColor = System.Drawing.Color.White
        Me.cmbRATING.FormattingEnabled = True
        Me.cmbRATING.Items.AddRange(New Object() {"G", "PG", "R-13", "R-16", "R-18"})
        Me.cmbRATING.Location = New System.Drawing.Point(434, 136)
        Me.cmbRATING.Name = "cmbRATING"
        Me.cmbRATING.Size = New System.Drawing.Size(372, 24)
        Me.cmbRATING.TabIndex = 32
        '
        'BunifuCustomLabel3
        '
        Me.BunifuCustomLabel3.AutoSize = True
        Me.BunifuCustomLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel3.Location = New System.Drawing.Point(431, 117)
        Me.BunifuCustomLabel3.Name = "BunifuCustomLabel3"
        Me.BunifuCustomLabel3.Size = New System.Drawing.Size(47, 16)
        Me.BunifuCustomLabel3.TabIndex = 31
        Me.BunifuCustomLabel3.Text = "Rating"
        '
        'cmbGENRE
        '
        Me.cmbGENRE.BackColor = System.Drawing.Color.DarkSlateGray
        Me.cmbGENRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGENRE.ForeColor = System.Drawing.Color.White
        Me.cmbGENRE.FormattingEnabled = True
        Me.cmbGENRE.Items.AddRange(New Object() {"Horror ", "Romance", "Comedy"})
        Me.cmbGENRE.Location = New System.Drawing.Point(28, 195)
        Me.cmbGENRE.Name = "cmbGENRE"
        Me.cmbGENRE.Size = New System.Drawing.Size(372, 24)
        Me.cmbGENRE.TabIndex = 30
        '
        'btnSAVE
        '
        Me.btnSAVE.Activecolor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btnSAVE.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btnSAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSAVE.BorderRadius = 0
        Me.btnSAVE.ButtonText = "                SAVE"
        Me.btnSAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSAVE.Iconcolor = System.Drawing.Color.Transparent
        Me.btnSAVE.Iconimage = Nothing
        Me.btnSAVE.Iconimage_right = Nothing
        Me.btnSAVE.Iconimage_right_Selected = Nothing
        Me.btnSAVE.Iconimage_Selected = Nothing
        Me.btnSAVE.IconZoom = 90.0R
        Me.btnSAVE.IsTab = False
        Me.btnSAVE.Location = New System.Drawing.Point(390, 525)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btnSAVE.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.btnSAVE.OnHoverTextColor = System.Drawing.Color.White
        Me.btnSAVE.selected = False
        Me.btnSAVE.Size = New System.Drawing.Size(157, 48)
        Me.btnSAVE.TabIndex = 18
        Me.btnSAVE.Textcolor = System.Drawing.Color.White
        Me.btnSAVE.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BunifuCustomLabel9
        '
        Me.BunifuCustomLabel9.AutoSize = True
        Me.BunifuCustomLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel9.Location = New System.Drawing.Point(431, 69)
        Me.BunifuCustomLabel9.Name = "BunifuCustomLabel9"
        Me.BunifuCustomLabel9.Size = New System.Drawing.Size(95, 16)
        Me.BunifuCustomLabel9.TabIndex = 17
        Me.BunifuCustomLabel9.Text = "Movie Director"
        '
        'txtACTORS
        '
        Me.txtACTORS.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtACTORS.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtACTORS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtACTORS.ForeColor = System.Drawing.Color.White
        Me.txtACTORS.Location = New System.Drawing.Point(28, 246)
        Me.txtACTORS.Name = "txtACTORS"
        Me.txtACTORS.Size = New System.Drawing.Size(372, 22)
        Me.txtACTORS.TabIndex = 11
        Me.txtACTORS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDIRECTOR
        '
        Me.txtDIRECTOR.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtDIRECTOR.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtDIRECTOR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDIRECTOR.ForeColor = System.Drawing.Color.White
        Me.txtDIRECTOR.Location = New System.Drawing.Point(434, 88)
        Me.txtDIRECTOR.Name = "txtDIRECTOR"
        Me.txtDIRECTOR.Size = New System.Drawing.Size(372, 22)
        Me.txtDIRECTOR.TabIndex = 16
        Me.txtDIRECTOR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel7
        '
        Me.BunifuCustomLabel7.AutoSize = True
        Me.BunifuCustomLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel7.Location = New System.Drawing.Point(25, 227)
        Me.BunifuCustomLabel7.Name = "BunifuCustomLabel7"
        Me.BunifuCustomLabel7.Size = New System.Drawing.Size(86, 16)
        Me.BunifuCustomLabel7.TabIndex = 12
        Me.BunifuCustomLabel7.Text = "Movie Actors"
        '
        'BunifuCustomLabel5
        '
        Me.BunifuCustomLabel5.AutoSize = True
        Me.BunifuCustomLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel5.Location = New System.Drawing.Point(25, 123)
        Me.BunifuCustomLabel5.Name = "BunifuCustomLabel5"
        Me.BunifuCustomLabel5.Size = New System.Drawing.Size(74, 16)
        Me.BunifuCustomLabel5.TabIndex = 8
        Me.BunifuCustomLabel5.Text = "Movie Title"
        '
        'txtTITLE
        '
        Me.txtTITLE.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtTITLE.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtTITLE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTITLE.ForeColor = System.Drawing.Color.White
        Me.txtTITLE.Location = New System.Drawing.Point(28, 142)
        Me.txtTITLE.Name = "txtTITLE"
        Me.txtTITLE.Size = New System.Drawing.Size(372, 22)
        Me.txtTITLE.TabIndex = 7
        Me.txtTITLE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel4
        '
        Me.BunifuCustomLabel4.AutoSize = True
        Me.BunifuCustomLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel4.Location = New System.Drawing.Point(25, 176)
        Me.BunifuCustomLabel4.Name = "BunifuCustomLabel4"
        Me.BunifuCustomLabel4.Size = New System.Drawing.Size(45, 16)
        Me.BunifuCustomLabel4.TabIndex = 6
        Me.BunifuCustomLabel4.Text = "Genre"
        '
        'BunifuCustomLabel2
        '
        Me.BunifuCustomLabel2.AutoSize = True
        Me.BunifuCustomLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BunifuCustomLabel2.Location = New System.Drawing.Point(31, 69)
        Me.BunifuCustomLabel2.Name = "BunifuCustomLabel2"
        Me.BunifuCustomLabel2.Size = New System.Drawing.Size(21, 16)
        Me.BunifuCustomLabel2.TabIndex = 2
        Me.BunifuCustomLabel2.Text = "ID"
        Me.BunifuCustomLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtID
        '
        Me.txtID.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txtID.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtID.Enabled = False
        Me.txtID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.ForeColor = System.Drawing.Color.White
        Me.txtID.Location = New System.Drawing.Point(28, 88)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(39, 22)
        Me.txtID.TabIndex = 1
        Me.txtID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuCustomLabel1
        '
        Me.BunifuCustomLabel1.AutoSize = True
        Me.BunifuCustomLabel1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuCustomLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BunifuCustomLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel1.ForeColor = System.Drawing.Color.Transparent
        Me.BunifuCustomLabel1.Location = New System.Drawing.Point(346, 7)
        Me.BunifuCustomLabel1.Name = "BunifuCustomLabel1"
        Me.BunifuCustomLabel1.Size = New System.Drawing.Size(132, 26)
        Me.BunifuCustomLabel1.TabIndex = 0
        Me.BunifuCustomLabel1.Text = "Update Stocks"
        '
        'frmUPDATESTOCK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 587)
        Me.Controls.Add(Me.BunifuGradientPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmUPDATESTOCK"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmUPDATE"
        Me.BunifuGradientPanel1.ResumeLayout(False)
        Me.BunifuGradientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtPrice As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel11 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtQUANTITY As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuGradientPanel1 As Bunifu.Framework.UI.BunifuGradientPanel
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents BunifuCustomLabel10 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents BunifuCustomLabel8 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents dtpEXPIRATION As DateTimePicker
    Friend WithEvents dtpRELEASED As DateTimePicker
    Friend WithEvents BunifuCustomLabel6 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents cmbRATING As ComboBox
    Friend WithEvents BunifuCustomLabel3 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents cmbGENRE As ComboBox
    Friend WithEvents btnSAVE As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BunifuCustomLabel9 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtACTORS As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents txtDIRECTOR As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel7 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents BunifuCustomLabel5 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtTITLE As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel4 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents BunifuCustomLabel2 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtID As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents BunifuCustomLabel1 As Bunifu.Framework.UI.BunifuCustomLabel
End Class
