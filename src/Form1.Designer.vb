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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbip = New System.Windows.Forms.Label()
        Me.lbcity = New System.Windows.Forms.Label()
        Me.lbregion = New System.Windows.Forms.Label()
        Me.lbcountry = New System.Windows.Forms.Label()
        Me.lblocation = New System.Windows.Forms.Label()
        Me.lbprovider = New System.Windows.Forms.Label()
        Me.lbtimezone = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.lbcekupdate = New System.Windows.Forms.Label()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.lblocalip = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.lbgateway = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.softpedia = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.softpedia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(12, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 33)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Public IP"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbip
        '
        Me.lbip.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbip.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbip.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbip.Location = New System.Drawing.Point(89, 75)
        Me.lbip.Name = "lbip"
        Me.lbip.Size = New System.Drawing.Size(312, 33)
        Me.lbip.TabIndex = 15
        Me.lbip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbcity
        '
        Me.lbcity.BackColor = System.Drawing.Color.LightGray
        Me.lbcity.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcity.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbcity.ForeColor = System.Drawing.Color.Crimson
        Me.lbcity.Location = New System.Drawing.Point(89, 108)
        Me.lbcity.Name = "lbcity"
        Me.lbcity.Size = New System.Drawing.Size(312, 33)
        Me.lbcity.TabIndex = 16
        Me.lbcity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbregion
        '
        Me.lbregion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbregion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbregion.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbregion.Location = New System.Drawing.Point(89, 141)
        Me.lbregion.Name = "lbregion"
        Me.lbregion.Size = New System.Drawing.Size(312, 33)
        Me.lbregion.TabIndex = 17
        Me.lbregion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbcountry
        '
        Me.lbcountry.BackColor = System.Drawing.Color.LightGray
        Me.lbcountry.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbcountry.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbcountry.ForeColor = System.Drawing.Color.Crimson
        Me.lbcountry.Location = New System.Drawing.Point(138, 174)
        Me.lbcountry.Name = "lbcountry"
        Me.lbcountry.Size = New System.Drawing.Size(263, 33)
        Me.lbcountry.TabIndex = 18
        Me.lbcountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblocation
        '
        Me.lblocation.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblocation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblocation.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblocation.Location = New System.Drawing.Point(89, 207)
        Me.lblocation.Name = "lblocation"
        Me.lblocation.Size = New System.Drawing.Size(312, 33)
        Me.lblocation.TabIndex = 19
        Me.lblocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbprovider
        '
        Me.lbprovider.BackColor = System.Drawing.Color.LightGray
        Me.lbprovider.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbprovider.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbprovider.ForeColor = System.Drawing.Color.Crimson
        Me.lbprovider.Location = New System.Drawing.Point(89, 240)
        Me.lbprovider.Name = "lbprovider"
        Me.lbprovider.Size = New System.Drawing.Size(312, 33)
        Me.lbprovider.TabIndex = 20
        Me.lbprovider.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbtimezone
        '
        Me.lbtimezone.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbtimezone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbtimezone.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbtimezone.Location = New System.Drawing.Point(89, 273)
        Me.lbtimezone.Name = "lbtimezone"
        Me.lbtimezone.Size = New System.Drawing.Size(312, 33)
        Me.lbtimezone.TabIndex = 21
        Me.lbtimezone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(12, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 33)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "City"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightGray
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(12, 141)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 33)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Region"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(12, 174)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 33)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Country"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightGray
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Location = New System.Drawing.Point(12, 207)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 33)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "Location"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Location = New System.Drawing.Point(12, 240)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 33)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "ISP/Org."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightGray
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Location = New System.Drawing.Point(12, 273)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 33)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "Time Zone"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel1.Enabled = False
        Me.LinkLabel1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(403, 75)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(44, 33)
        Me.LinkLabel1.TabIndex = 28
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Copy"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel2
        '
        Me.LinkLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel2.Enabled = False
        Me.LinkLabel2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(403, 108)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(44, 33)
        Me.LinkLabel2.TabIndex = 29
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Copy"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel3
        '
        Me.LinkLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel3.Enabled = False
        Me.LinkLabel3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(403, 141)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(44, 33)
        Me.LinkLabel3.TabIndex = 30
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Copy"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel4
        '
        Me.LinkLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel4.Enabled = False
        Me.LinkLabel4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.Location = New System.Drawing.Point(403, 174)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(44, 33)
        Me.LinkLabel4.TabIndex = 31
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Copy"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel5
        '
        Me.LinkLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel5.Enabled = False
        Me.LinkLabel5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.Location = New System.Drawing.Point(403, 207)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(44, 33)
        Me.LinkLabel5.TabIndex = 32
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Copy"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel6
        '
        Me.LinkLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel6.Enabled = False
        Me.LinkLabel6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.Location = New System.Drawing.Point(403, 240)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(44, 33)
        Me.LinkLabel6.TabIndex = 33
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Copy"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel7
        '
        Me.LinkLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel7.Enabled = False
        Me.LinkLabel7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.Location = New System.Drawing.Point(403, 273)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(44, 33)
        Me.LinkLabel7.TabIndex = 34
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Copy"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel8
        '
        Me.LinkLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel8.Enabled = False
        Me.LinkLabel8.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.Location = New System.Drawing.Point(89, 306)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(312, 33)
        Me.LinkLabel8.TabIndex = 42
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Refresh"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(13, 348)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(435, 76)
        Me.Label2.TabIndex = 43
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Lavender
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 356)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 15)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "ShowPublic IP"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Lavender
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 371)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 15)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "Version : 13.0 (10/10/2024)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Lavender
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 386)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 15)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Author : Sam Rivers"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.BackColor = System.Drawing.Color.Lavender
        Me.LinkLabel9.Location = New System.Drawing.Point(20, 401)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(49, 13)
        Me.LinkLabel9.TabIndex = 47
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Website"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.BackColor = System.Drawing.Color.Lavender
        Me.LinkLabel10.Location = New System.Drawing.Point(75, 401)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(39, 13)
        Me.LinkLabel10.TabIndex = 48
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "E-Mail"
        '
        'lbcekupdate
        '
        Me.lbcekupdate.BackColor = System.Drawing.Color.Lavender
        Me.lbcekupdate.Enabled = False
        Me.lbcekupdate.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbcekupdate.Location = New System.Drawing.Point(176, 379)
        Me.lbcekupdate.Name = "lbcekupdate"
        Me.lbcekupdate.Size = New System.Drawing.Size(262, 15)
        Me.lbcekupdate.TabIndex = 51
        Me.lbcekupdate.Text = "Check for Updates ..."
        Me.lbcekupdate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LinkLabel11
        '
        Me.LinkLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel11.Enabled = False
        Me.LinkLabel11.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel11.Location = New System.Drawing.Point(403, 42)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(44, 33)
        Me.LinkLabel11.TabIndex = 54
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Copy"
        Me.LinkLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblocalip
        '
        Me.lblocalip.BackColor = System.Drawing.Color.LightGray
        Me.lblocalip.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblocalip.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblocalip.Location = New System.Drawing.Point(89, 42)
        Me.lblocalip.Name = "lblocalip"
        Me.lblocalip.Size = New System.Drawing.Size(312, 33)
        Me.lblocalip.TabIndex = 53
        Me.lblocalip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(12, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 33)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Local IP"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel12
        '
        Me.LinkLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel12.Enabled = False
        Me.LinkLabel12.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel12.Location = New System.Drawing.Point(403, 9)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(44, 33)
        Me.LinkLabel12.TabIndex = 58
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Copy"
        Me.LinkLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbgateway
        '
        Me.lbgateway.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbgateway.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbgateway.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbgateway.Location = New System.Drawing.Point(89, 9)
        Me.lbgateway.Name = "lbgateway"
        Me.lbgateway.Size = New System.Drawing.Size(312, 33)
        Me.lbgateway.TabIndex = 57
        Me.lbgateway.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightGray
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(12, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 33)
        Me.Label9.TabIndex = 56
        Me.Label9.Text = "Gateway"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.BackColor = System.Drawing.Color.Lavender
        Me.LinkLabel13.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.Location = New System.Drawing.Point(348, 394)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(90, 15)
        Me.LinkLabel13.TabIndex = 60
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Download Now"
        Me.LinkLabel13.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(13, 433)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox1.TabIndex = 62
        Me.CheckBox1.Text = "Always on Top"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'softpedia
        '
        Me.softpedia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.softpedia.Image = My.Resources.Resources.softpedia
        Me.softpedia.Location = New System.Drawing.Point(337, 430)
        Me.softpedia.Name = "softpedia"
        Me.softpedia.Size = New System.Drawing.Size(114, 20)
        Me.softpedia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.softpedia.TabIndex = 61
        Me.softpedia.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox10.Image = My.Resources.Resources.loading_gif
        Me.PictureBox10.Location = New System.Drawing.Point(94, 12)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 59
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox9.Image = My.Resources.Resources.loading_gif
        Me.PictureBox9.Location = New System.Drawing.Point(94, 45)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 55
        Me.PictureBox9.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox7.Image = My.Resources.Resources.loading_gif
        Me.PictureBox7.Location = New System.Drawing.Point(94, 276)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 41
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox6.Image = My.Resources.Resources.loading_gif
        Me.PictureBox6.Location = New System.Drawing.Point(94, 243)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 40
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox5.Image = My.Resources.Resources.loading_gif
        Me.PictureBox5.Location = New System.Drawing.Point(94, 210)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 39
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox4.Image = My.Resources.Resources.loading_gif
        Me.PictureBox4.Location = New System.Drawing.Point(94, 176)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 38
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox3.Image = My.Resources.Resources.loading_gif
        Me.PictureBox3.Location = New System.Drawing.Point(94, 144)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 37
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox2.Image = My.Resources.Resources.loading_gif
        Me.PictureBox2.Location = New System.Drawing.Point(94, 111)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 36
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox1.Image = My.Resources.Resources.loading_gif
        Me.PictureBox1.Location = New System.Drawing.Point(94, 78)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 35
        Me.PictureBox1.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Location = New System.Drawing.Point(90, 175)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(47, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 50
        Me.PictureBox8.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(276, 433)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 15)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "Get it on :"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(460, 459)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.softpedia)
        Me.Controls.Add(Me.LinkLabel13)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.LinkLabel12)
        Me.Controls.Add(Me.lbgateway)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.LinkLabel11)
        Me.Controls.Add(Me.lblocalip)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbcekupdate)
        Me.Controls.Add(Me.LinkLabel10)
        Me.Controls.Add(Me.LinkLabel9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LinkLabel8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel7)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbtimezone)
        Me.Controls.Add(Me.lbprovider)
        Me.Controls.Add(Me.lblocation)
        Me.Controls.Add(Me.lbcountry)
        Me.Controls.Add(Me.lbregion)
        Me.Controls.Add(Me.lbcity)
        Me.Controls.Add(Me.lbip)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox8)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Opacity = 0.98R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ShowPublic IP - [13.0]"
        CType(Me.softpedia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbip As System.Windows.Forms.Label
    Friend WithEvents lbcity As System.Windows.Forms.Label
    Friend WithEvents lbregion As System.Windows.Forms.Label
    Friend WithEvents lbcountry As System.Windows.Forms.Label
    Friend WithEvents lblocation As System.Windows.Forms.Label
    Friend WithEvents lbprovider As System.Windows.Forms.Label
    Friend WithEvents lbtimezone As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents lbcekupdate As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblocalip As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbgateway As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents softpedia As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
