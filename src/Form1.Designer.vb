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
        Me.txtLocation = New System.Windows.Forms.TextBox()
        Me.btnWdr = New System.Windows.Forms.Button()
        Me.lstWeather = New System.Windows.Forms.ListBox()
        Me.lstForecast = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.wbrAd = New System.Windows.Forms.WebBrowser()
        Me.lstClothes = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.picWeather = New System.Windows.Forms.PictureBox()
        Me.txtTemp = New System.Windows.Forms.Label()
        Me.txtCond = New System.Windows.Forms.Label()
        Me.picWdr1 = New System.Windows.Forms.PictureBox()
        Me.txtWdrTitle1 = New System.Windows.Forms.Label()
        Me.txtWdrDet1 = New System.Windows.Forms.TextBox()
        Me.txtWdrDet2 = New System.Windows.Forms.TextBox()
        Me.txtWdrTitle2 = New System.Windows.Forms.Label()
        Me.picWdr2 = New System.Windows.Forms.PictureBox()
        Me.txtWdrDet3 = New System.Windows.Forms.TextBox()
        Me.txtWdrTitle3 = New System.Windows.Forms.Label()
        Me.picWdr3 = New System.Windows.Forms.PictureBox()
        Me.txtWdrDet4 = New System.Windows.Forms.TextBox()
        Me.txtWdrTitle4 = New System.Windows.Forms.Label()
        Me.picWdr4 = New System.Windows.Forms.PictureBox()
        Me.txtWdrDet5 = New System.Windows.Forms.TextBox()
        Me.txtWdrTitle5 = New System.Windows.Forms.Label()
        Me.picWdr5 = New System.Windows.Forms.PictureBox()
        Me.txtWdrDet6 = New System.Windows.Forms.TextBox()
        Me.txtWdrTitle6 = New System.Windows.Forms.Label()
        Me.picWdr6 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.wdrNotify = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.updateWdr_me = New System.Windows.Forms.ToolStripMenuItem()
        Me.showMeWdr = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitWdr = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbxRunStart = New System.Windows.Forms.CheckBox()
        Me.ddlTemp = New System.Windows.Forms.ComboBox()
        Me.ddlGender = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lstWeatherForecast = New System.Windows.Forms.ListView()
        Me.imgWdr = New System.Windows.Forms.ImageList(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlClothing = New System.Windows.Forms.GroupBox()
        Me.pnlUserReports = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnTwitter = New System.Windows.Forms.Button()
        Me.btnWallPaper = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtTwittReport = New System.Windows.Forms.TextBox()
        Me.btnForecastMe = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.pnlMap = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        CType(Me.picWeather, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWdr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWdr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWdr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWdr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWdr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWdr6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlClothing.SuspendLayout()
        Me.pnlUserReports.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlMap.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtLocation
        '
        Me.txtLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocation.Location = New System.Drawing.Point(26, 33)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(270, 36)
        Me.txtLocation.TabIndex = 0
        '
        'btnWdr
        '
        Me.btnWdr.BackColor = System.Drawing.Color.Transparent
        Me.btnWdr.FlatAppearance.BorderSize = 2
        Me.btnWdr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnWdr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnWdr.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWdr.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnWdr.Location = New System.Drawing.Point(302, 33)
        Me.btnWdr.Name = "btnWdr"
        Me.btnWdr.Size = New System.Drawing.Size(171, 36)
        Me.btnWdr.TabIndex = 1
        Me.btnWdr.Text = "Update"
        Me.btnWdr.UseVisualStyleBackColor = False
        '
        'lstWeather
        '
        Me.lstWeather.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstWeather.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstWeather.FormattingEnabled = True
        Me.lstWeather.ItemHeight = 16
        Me.lstWeather.Location = New System.Drawing.Point(28, 201)
        Me.lstWeather.Name = "lstWeather"
        Me.lstWeather.Size = New System.Drawing.Size(390, 32)
        Me.lstWeather.TabIndex = 2
        Me.lstWeather.Visible = False
        '
        'lstForecast
        '
        Me.lstForecast.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstForecast.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstForecast.FormattingEnabled = True
        Me.lstForecast.Items.AddRange(New Object() {"Today and Tomorrow                                         |1", "Next 3 days                                                           |2", "Until Next Week                                                   |6", "All available forecast                                             |9"})
        Me.lstForecast.Location = New System.Drawing.Point(31, 52)
        Me.lstForecast.Name = "lstForecast"
        Me.lstForecast.Size = New System.Drawing.Size(223, 28)
        Me.lstForecast.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label1.Location = New System.Drawing.Point(22, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Location name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label2.Location = New System.Drawing.Point(28, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Forecast period"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label3.Location = New System.Drawing.Point(273, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Temperature"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label4.Location = New System.Drawing.Point(336, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Gender"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label6.Location = New System.Drawing.Point(25, 115)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Weather Details"
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.ForeColor = System.Drawing.Color.DimGray
        Me.lblInfo.Location = New System.Drawing.Point(28, 83)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblInfo.Size = New System.Drawing.Size(13, 13)
        Me.lblInfo.TabIndex = 18
        Me.lblInfo.Text = "[]"
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'wbrAd
        '
        Me.wbrAd.AllowNavigation = False
        Me.wbrAd.AllowWebBrowserDrop = False
        Me.wbrAd.IsWebBrowserContextMenuEnabled = False
        Me.wbrAd.Location = New System.Drawing.Point(123, 620)
        Me.wbrAd.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrAd.Name = "wbrAd"
        Me.wbrAd.ScriptErrorsSuppressed = True
        Me.wbrAd.ScrollBarsEnabled = False
        Me.wbrAd.Size = New System.Drawing.Size(790, 80)
        Me.wbrAd.TabIndex = 19
        Me.wbrAd.Url = New System.Uri("http://clothing-forecast.example/wdr/ads", System.UriKind.Absolute)
        Me.wbrAd.WebBrowserShortcutsEnabled = False
        '
        'lstClothes
        '
        Me.lstClothes.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.lstClothes.ImageSize = New System.Drawing.Size(16, 16)
        Me.lstClothes.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'picWeather
        '
        Me.picWeather.Location = New System.Drawing.Point(28, 129)
        Me.picWeather.Name = "picWeather"
        Me.picWeather.Size = New System.Drawing.Size(223, 158)
        Me.picWeather.TabIndex = 23
        Me.picWeather.TabStop = False
        '
        'txtTemp
        '
        Me.txtTemp.AutoSize = True
        Me.txtTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemp.Location = New System.Drawing.Point(257, 129)
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.Size = New System.Drawing.Size(39, 39)
        Me.txtTemp.TabIndex = 24
        Me.txtTemp.Text = "[]"
        '
        'txtCond
        '
        Me.txtCond.AutoSize = True
        Me.txtCond.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCond.Location = New System.Drawing.Point(188, 175)
        Me.txtCond.Name = "txtCond"
        Me.txtCond.Size = New System.Drawing.Size(20, 24)
        Me.txtCond.TabIndex = 25
        Me.txtCond.Text = "[]"
        '
        'picWdr1
        '
        Me.picWdr1.Location = New System.Drawing.Point(10, 86)
        Me.picWdr1.Name = "picWdr1"
        Me.picWdr1.Size = New System.Drawing.Size(72, 65)
        Me.picWdr1.TabIndex = 26
        Me.picWdr1.TabStop = False
        '
        'txtWdrTitle1
        '
        Me.txtWdrTitle1.AutoSize = True
        Me.txtWdrTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWdrTitle1.Location = New System.Drawing.Point(84, 63)
        Me.txtWdrTitle1.Name = "txtWdrTitle1"
        Me.txtWdrTitle1.Size = New System.Drawing.Size(39, 20)
        Me.txtWdrTitle1.TabIndex = 27
        Me.txtWdrTitle1.Text = "text"
        '
        'txtWdrDet1
        '
        Me.txtWdrDet1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWdrDet1.HideSelection = False
        Me.txtWdrDet1.Location = New System.Drawing.Point(91, 86)
        Me.txtWdrDet1.Multiline = True
        Me.txtWdrDet1.Name = "txtWdrDet1"
        Me.txtWdrDet1.ReadOnly = True
        Me.txtWdrDet1.Size = New System.Drawing.Size(402, 65)
        Me.txtWdrDet1.TabIndex = 29
        Me.txtWdrDet1.Text = "text"
        '
        'txtWdrDet2
        '
        Me.txtWdrDet2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWdrDet2.HideSelection = False
        Me.txtWdrDet2.Location = New System.Drawing.Point(91, 176)
        Me.txtWdrDet2.Multiline = True
        Me.txtWdrDet2.Name = "txtWdrDet2"
        Me.txtWdrDet2.ReadOnly = True
        Me.txtWdrDet2.Size = New System.Drawing.Size(402, 68)
        Me.txtWdrDet2.TabIndex = 32
        Me.txtWdrDet2.Text = "text"
        '
        'txtWdrTitle2
        '
        Me.txtWdrTitle2.AutoSize = True
        Me.txtWdrTitle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWdrTitle2.Location = New System.Drawing.Point(84, 156)
        Me.txtWdrTitle2.Name = "txtWdrTitle2"
        Me.txtWdrTitle2.Size = New System.Drawing.Size(39, 20)
        Me.txtWdrTitle2.TabIndex = 31
        Me.txtWdrTitle2.Text = "text"
        '
        'picWdr2
        '
        Me.picWdr2.Location = New System.Drawing.Point(10, 171)
        Me.picWdr2.Name = "picWdr2"
        Me.picWdr2.Size = New System.Drawing.Size(72, 65)
        Me.picWdr2.TabIndex = 30
        Me.picWdr2.TabStop = False
        '
        'txtWdrDet3
        '
        Me.txtWdrDet3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWdrDet3.HideSelection = False
        Me.txtWdrDet3.Location = New System.Drawing.Point(91, 266)
        Me.txtWdrDet3.Multiline = True
        Me.txtWdrDet3.Name = "txtWdrDet3"
        Me.txtWdrDet3.ReadOnly = True
        Me.txtWdrDet3.Size = New System.Drawing.Size(402, 65)
        Me.txtWdrDet3.TabIndex = 35
        Me.txtWdrDet3.Text = "text"
        '
        'txtWdrTitle3
        '
        Me.txtWdrTitle3.AutoSize = True
        Me.txtWdrTitle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWdrTitle3.Location = New System.Drawing.Point(84, 246)
        Me.txtWdrTitle3.Name = "txtWdrTitle3"
        Me.txtWdrTitle3.Size = New System.Drawing.Size(39, 20)
        Me.txtWdrTitle3.TabIndex = 34
        Me.txtWdrTitle3.Text = "text"
        '
        'picWdr3
        '
        Me.picWdr3.Location = New System.Drawing.Point(10, 248)
        Me.picWdr3.Name = "picWdr3"
        Me.picWdr3.Size = New System.Drawing.Size(72, 65)
        Me.picWdr3.TabIndex = 33
        Me.picWdr3.TabStop = False
        '
        'txtWdrDet4
        '
        Me.txtWdrDet4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWdrDet4.HideSelection = False
        Me.txtWdrDet4.Location = New System.Drawing.Point(91, 351)
        Me.txtWdrDet4.Multiline = True
        Me.txtWdrDet4.Name = "txtWdrDet4"
        Me.txtWdrDet4.ReadOnly = True
        Me.txtWdrDet4.Size = New System.Drawing.Size(402, 62)
        Me.txtWdrDet4.TabIndex = 38
        Me.txtWdrDet4.Text = "text"
        '
        'txtWdrTitle4
        '
        Me.txtWdrTitle4.AutoSize = True
        Me.txtWdrTitle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWdrTitle4.Location = New System.Drawing.Point(88, 331)
        Me.txtWdrTitle4.Name = "txtWdrTitle4"
        Me.txtWdrTitle4.Size = New System.Drawing.Size(39, 20)
        Me.txtWdrTitle4.TabIndex = 37
        Me.txtWdrTitle4.Text = "text"
        '
        'picWdr4
        '
        Me.picWdr4.Location = New System.Drawing.Point(10, 333)
        Me.picWdr4.Name = "picWdr4"
        Me.picWdr4.Size = New System.Drawing.Size(72, 65)
        Me.picWdr4.TabIndex = 36
        Me.picWdr4.TabStop = False
        '
        'txtWdrDet5
        '
        Me.txtWdrDet5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWdrDet5.HideSelection = False
        Me.txtWdrDet5.Location = New System.Drawing.Point(91, 438)
        Me.txtWdrDet5.Multiline = True
        Me.txtWdrDet5.Name = "txtWdrDet5"
        Me.txtWdrDet5.ReadOnly = True
        Me.txtWdrDet5.Size = New System.Drawing.Size(402, 48)
        Me.txtWdrDet5.TabIndex = 41
        Me.txtWdrDet5.Text = "text"
        '
        'txtWdrTitle5
        '
        Me.txtWdrTitle5.AutoSize = True
        Me.txtWdrTitle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWdrTitle5.Location = New System.Drawing.Point(84, 418)
        Me.txtWdrTitle5.Name = "txtWdrTitle5"
        Me.txtWdrTitle5.Size = New System.Drawing.Size(39, 20)
        Me.txtWdrTitle5.TabIndex = 40
        Me.txtWdrTitle5.Text = "text"
        '
        'picWdr5
        '
        Me.picWdr5.Location = New System.Drawing.Point(10, 422)
        Me.picWdr5.Name = "picWdr5"
        Me.picWdr5.Size = New System.Drawing.Size(72, 65)
        Me.picWdr5.TabIndex = 39
        Me.picWdr5.TabStop = False
        '
        'txtWdrDet6
        '
        Me.txtWdrDet6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWdrDet6.HideSelection = False
        Me.txtWdrDet6.Location = New System.Drawing.Point(91, 517)
        Me.txtWdrDet6.Multiline = True
        Me.txtWdrDet6.Name = "txtWdrDet6"
        Me.txtWdrDet6.ReadOnly = True
        Me.txtWdrDet6.Size = New System.Drawing.Size(402, 57)
        Me.txtWdrDet6.TabIndex = 44
        Me.txtWdrDet6.Text = "text"
        '
        'txtWdrTitle6
        '
        Me.txtWdrTitle6.AutoSize = True
        Me.txtWdrTitle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWdrTitle6.Location = New System.Drawing.Point(84, 496)
        Me.txtWdrTitle6.Name = "txtWdrTitle6"
        Me.txtWdrTitle6.Size = New System.Drawing.Size(39, 20)
        Me.txtWdrTitle6.TabIndex = 43
        Me.txtWdrTitle6.Text = "text"
        '
        'picWdr6
        '
        Me.picWdr6.Location = New System.Drawing.Point(10, 504)
        Me.picWdr6.Name = "picWdr6"
        Me.picWdr6.Size = New System.Drawing.Size(72, 65)
        Me.picWdr6.TabIndex = 42
        Me.picWdr6.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 3600000
        '
        'wdrNotify
        '
        Me.wdrNotify.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Warning
        Me.wdrNotify.ContextMenuStrip = Me.ContextMenuStrip1
        Me.wdrNotify.Icon = CType(resources.GetObject("wdrNotify.Icon"), System.Drawing.Icon)
        Me.wdrNotify.Text = "WeatherDress.me"
        Me.wdrNotify.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.updateWdr_me, Me.showMeWdr, Me.VisitWdr})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(199, 70)
        Me.ContextMenuStrip1.Text = "Open WeatherDress_me"
        '
        'updateWdr_me
        '
        Me.updateWdr_me.Name = "updateWdr_me"
        Me.updateWdr_me.Size = New System.Drawing.Size(198, 22)
        Me.updateWdr_me.Text = "Update Weather"
        '
        'showMeWdr
        '
        Me.showMeWdr.Name = "showMeWdr"
        Me.showMeWdr.Size = New System.Drawing.Size(198, 22)
        Me.showMeWdr.Text = "Show WeatherDress.me"
        '
        'VisitWdr
        '
        Me.VisitWdr.Name = "VisitWdr"
        Me.VisitWdr.Size = New System.Drawing.Size(198, 22)
        Me.VisitWdr.Text = "Visit online Wdr.me"
        '
        'cbxRunStart
        '
        Me.cbxRunStart.AutoSize = True
        Me.cbxRunStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxRunStart.Location = New System.Drawing.Point(882, 12)
        Me.cbxRunStart.Name = "cbxRunStart"
        Me.cbxRunStart.Size = New System.Drawing.Size(137, 19)
        Me.cbxRunStart.TabIndex = 45
        Me.cbxRunStart.Text = "Start with the system"
        Me.cbxRunStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbxRunStart.UseVisualStyleBackColor = True
        '
        'ddlTemp
        '
        Me.ddlTemp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlTemp.FormattingEnabled = True
        Me.ddlTemp.Items.AddRange(New Object() {"Celsius °C                                                          |°C", "Fahrenheit °F                                                    |°F"})
        Me.ddlTemp.Location = New System.Drawing.Point(276, 52)
        Me.ddlTemp.Name = "ddlTemp"
        Me.ddlTemp.Size = New System.Drawing.Size(142, 28)
        Me.ddlTemp.TabIndex = 46
        '
        'ddlGender
        '
        Me.ddlGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlGender.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlGender.FormattingEnabled = True
        Me.ddlGender.Items.AddRange(New Object() {"Man                                                             |0", "Woman                                                       |1"})
        Me.ddlGender.Location = New System.Drawing.Point(384, 37)
        Me.ddlGender.Name = "ddlGender"
        Me.ddlGender.Size = New System.Drawing.Size(109, 28)
        Me.ddlGender.TabIndex = 47
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtCond)
        Me.GroupBox1.Controls.Add(Me.lstWeatherForecast)
        Me.GroupBox1.Controls.Add(Me.ddlTemp)
        Me.GroupBox1.Controls.Add(Me.lstForecast)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.lblInfo)
        Me.GroupBox1.Controls.Add(Me.txtTemp)
        Me.GroupBox1.Controls.Add(Me.lstWeather)
        Me.GroupBox1.Controls.Add(Me.picWeather)
        Me.GroupBox1.Location = New System.Drawing.Point(27, 179)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 434)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Weather Forecast"
        '
        'lstWeatherForecast
        '
        Me.lstWeatherForecast.Alignment = System.Windows.Forms.ListViewAlignment.SnapToGrid
        Me.lstWeatherForecast.LargeImageList = Me.imgWdr
        Me.lstWeatherForecast.Location = New System.Drawing.Point(28, 244)
        Me.lstWeatherForecast.Name = "lstWeatherForecast"
        Me.lstWeatherForecast.Size = New System.Drawing.Size(389, 161)
        Me.lstWeatherForecast.SmallImageList = Me.imgWdr
        Me.lstWeatherForecast.TabIndex = 47
        Me.lstWeatherForecast.UseCompatibleStateImageBehavior = False
        Me.lstWeatherForecast.View = System.Windows.Forms.View.SmallIcon
        '
        'imgWdr
        '
        Me.imgWdr.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgWdr.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgWdr.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(28, 408)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(393, 15)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "Weather forecast from yr.no, delivered by the Norwegian Meteorological Institute " & _
    "and the NRK"
        '
        'pnlClothing
        '
        Me.pnlClothing.Controls.Add(Me.pnlUserReports)
        Me.pnlClothing.Controls.Add(Me.Label7)
        Me.pnlClothing.Controls.Add(Me.txtWdrTitle1)
        Me.pnlClothing.Controls.Add(Me.txtWdrTitle3)
        Me.pnlClothing.Controls.Add(Me.ddlGender)
        Me.pnlClothing.Controls.Add(Me.Label4)
        Me.pnlClothing.Controls.Add(Me.picWdr1)
        Me.pnlClothing.Controls.Add(Me.txtWdrDet6)
        Me.pnlClothing.Controls.Add(Me.txtWdrDet1)
        Me.pnlClothing.Controls.Add(Me.txtWdrTitle6)
        Me.pnlClothing.Controls.Add(Me.picWdr6)
        Me.pnlClothing.Controls.Add(Me.txtWdrTitle2)
        Me.pnlClothing.Controls.Add(Me.txtWdrDet5)
        Me.pnlClothing.Controls.Add(Me.txtWdrDet2)
        Me.pnlClothing.Controls.Add(Me.txtWdrTitle5)
        Me.pnlClothing.Controls.Add(Me.picWdr3)
        Me.pnlClothing.Controls.Add(Me.picWdr5)
        Me.pnlClothing.Controls.Add(Me.txtWdrDet4)
        Me.pnlClothing.Controls.Add(Me.txtWdrDet3)
        Me.pnlClothing.Controls.Add(Me.txtWdrTitle4)
        Me.pnlClothing.Controls.Add(Me.picWdr4)
        Me.pnlClothing.Controls.Add(Me.picWdr2)
        Me.pnlClothing.Location = New System.Drawing.Point(510, 33)
        Me.pnlClothing.Name = "pnlClothing"
        Me.pnlClothing.Size = New System.Drawing.Size(509, 580)
        Me.pnlClothing.TabIndex = 49
        Me.pnlClothing.TabStop = False
        Me.pnlClothing.Text = "Clothing area"
        '
        'pnlUserReports
        '
        Me.pnlUserReports.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlUserReports.Controls.Add(Me.Button1)
        Me.pnlUserReports.Controls.Add(Me.Label9)
        Me.pnlUserReports.Controls.Add(Me.RichTextBox1)
        Me.pnlUserReports.Location = New System.Drawing.Point(10, 0)
        Me.pnlUserReports.Name = "pnlUserReports"
        Me.pnlUserReports.Size = New System.Drawing.Size(403, 266)
        Me.pnlUserReports.TabIndex = 53
        Me.pnlUserReports.Visible = False
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Location = New System.Drawing.Point(315, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 23)
        Me.Button1.TabIndex = 54
        Me.Button1.Text = "Hide"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(201, 24)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Local Weather Reports"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.Snow
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(17, 59)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(369, 185)
        Me.RichTextBox1.TabIndex = 55
        Me.RichTextBox1.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(354, 550)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 15)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "suggested by WeatherDress.me"
        '
        'btnTwitter
        '
        Me.btnTwitter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTwitter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTwitter.Location = New System.Drawing.Point(551, 9)
        Me.btnTwitter.Name = "btnTwitter"
        Me.btnTwitter.Size = New System.Drawing.Size(206, 23)
        Me.btnTwitter.TabIndex = 52
        Me.btnTwitter.Text = "See Local Weather User Reports"
        Me.btnTwitter.UseVisualStyleBackColor = True
        '
        'btnWallPaper
        '
        Me.btnWallPaper.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWallPaper.Location = New System.Drawing.Point(402, 4)
        Me.btnWallPaper.Name = "btnWallPaper"
        Me.btnWallPaper.Size = New System.Drawing.Size(108, 23)
        Me.btnWallPaper.TabIndex = 50
        Me.btnWallPaper.Text = "Set Wallpaper"
        Me.btnWallPaper.UseVisualStyleBackColor = True
        Me.btnWallPaper.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label8.Location = New System.Drawing.Point(386, 706)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(229, 13)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "© Copyright 2011 - Syvotia All rights reserved"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtName)
        Me.GroupBox2.Controls.Add(Me.txtTwittReport)
        Me.GroupBox2.Controls.Add(Me.btnForecastMe)
        Me.GroupBox2.Location = New System.Drawing.Point(27, 78)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(447, 94)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Send your weather local report"
        '
        'txtTwittReport
        '
        Me.txtTwittReport.Location = New System.Drawing.Point(27, 34)
        Me.txtTwittReport.Multiline = True
        Me.txtTwittReport.Name = "txtTwittReport"
        Me.txtTwittReport.Size = New System.Drawing.Size(215, 43)
        Me.txtTwittReport.TabIndex = 4
        '
        'btnForecastMe
        '
        Me.btnForecastMe.Enabled = False
        Me.btnForecastMe.Location = New System.Drawing.Point(334, 34)
        Me.btnForecastMe.Name = "btnForecastMe"
        Me.btnForecastMe.Size = New System.Drawing.Size(97, 46)
        Me.btnForecastMe.TabIndex = 3
        Me.btnForecastMe.Text = "Send  weather report"
        Me.btnForecastMe.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(779, 9)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(97, 23)
        Me.Button2.TabIndex = 53
        Me.Button2.Text = "Bing Map"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'pnlMap
        '
        Me.pnlMap.Controls.Add(Me.Button3)
        Me.pnlMap.Controls.Add(Me.WebBrowser1)
        Me.pnlMap.Location = New System.Drawing.Point(1025, 70)
        Me.pnlMap.Name = "pnlMap"
        Me.pnlMap.Size = New System.Drawing.Size(991, 462)
        Me.pnlMap.TabIndex = 56
        Me.pnlMap.Visible = False
        '
        'Button3
        '
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Location = New System.Drawing.Point(907, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(69, 23)
        Me.Button3.TabIndex = 54
        Me.Button3.Text = "Hide"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 18)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(984, 454)
        Me.WebBrowser1.TabIndex = 57
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(248, 34)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(80, 20)
        Me.txtName.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label10.Location = New System.Drawing.Point(270, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Your name"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label11.Location = New System.Drawing.Point(27, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Report"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1036, 725)
        Me.Controls.Add(Me.pnlMap)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnWallPaper)
        Me.Controls.Add(Me.pnlClothing)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnTwitter)
        Me.Controls.Add(Me.wbrAd)
        Me.Controls.Add(Me.cbxRunStart)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnWdr)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtLocation)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.Text = "WeatherDress.me | yr.no"
        CType(Me.picWeather, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWdr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWdr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWdr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWdr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWdr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWdr6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlClothing.ResumeLayout(False)
        Me.pnlClothing.PerformLayout()
        Me.pnlUserReports.ResumeLayout(False)
        Me.pnlUserReports.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlMap.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents btnWdr As System.Windows.Forms.Button
    Friend WithEvents lstWeather As System.Windows.Forms.ListBox
    Friend WithEvents lstForecast As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents wbrAd As System.Windows.Forms.WebBrowser
    Friend WithEvents lstClothes As System.Windows.Forms.ImageList
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents picWeather As System.Windows.Forms.PictureBox
    Friend WithEvents txtTemp As System.Windows.Forms.Label
    Friend WithEvents txtCond As System.Windows.Forms.Label
    Friend WithEvents picWdr1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtWdrTitle1 As System.Windows.Forms.Label
    Friend WithEvents txtWdrDet1 As System.Windows.Forms.TextBox
    Friend WithEvents txtWdrDet2 As System.Windows.Forms.TextBox
    Friend WithEvents txtWdrTitle2 As System.Windows.Forms.Label
    Friend WithEvents picWdr2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtWdrDet3 As System.Windows.Forms.TextBox
    Friend WithEvents txtWdrTitle3 As System.Windows.Forms.Label
    Friend WithEvents picWdr3 As System.Windows.Forms.PictureBox
    Friend WithEvents txtWdrDet4 As System.Windows.Forms.TextBox
    Friend WithEvents txtWdrTitle4 As System.Windows.Forms.Label
    Friend WithEvents picWdr4 As System.Windows.Forms.PictureBox
    Friend WithEvents txtWdrDet5 As System.Windows.Forms.TextBox
    Friend WithEvents txtWdrTitle5 As System.Windows.Forms.Label
    Friend WithEvents picWdr5 As System.Windows.Forms.PictureBox
    Friend WithEvents txtWdrDet6 As System.Windows.Forms.TextBox
    Friend WithEvents txtWdrTitle6 As System.Windows.Forms.Label
    Friend WithEvents picWdr6 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents wdrNotify As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cbxRunStart As System.Windows.Forms.CheckBox
    Friend WithEvents showMeWdr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitWdr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents updateWdr_me As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ddlTemp As System.Windows.Forms.ComboBox
    Friend WithEvents ddlGender As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlClothing As System.Windows.Forms.GroupBox
    Friend WithEvents lstWeatherForecast As System.Windows.Forms.ListView
    Friend WithEvents btnWallPaper As System.Windows.Forms.Button
    Friend WithEvents imgWdr As System.Windows.Forms.ImageList
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnTwitter As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTwittReport As System.Windows.Forms.TextBox
    Friend WithEvents btnForecastMe As System.Windows.Forms.Button
    Friend WithEvents pnlUserReports As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pnlMap As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox

End Class
