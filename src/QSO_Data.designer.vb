<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QSO_Data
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QSO_Data))
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtMyRST = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtBand = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblQSO_id = New System.Windows.Forms.Label()
        Me.LblDatabase = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.TxtGridSquare = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TimerUTC = New System.Windows.Forms.Timer(Me.components)
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.BtnTanggal = New System.Windows.Forms.Button()
        Me.LblUTC = New System.Windows.Forms.Label()
        Me.RtbKegiatan = New System.Windows.Forms.RichTextBox()
        Me.CboMode = New System.Windows.Forms.ComboBox()
        Me.TxtCallsign = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_Tanggal = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtOperator = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtRST = New System.Windows.Forms.TextBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.LblPesan = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblMyCallsign = New System.Windows.Forms.Label()
        Me.TxtMyGrid = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ChkKegiatan = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ChkAutoDate = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtDistance = New System.Windows.Forms.TextBox()
        Me.TxtSatName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtFreq = New System.Windows.Forms.TextBox()
        Me.CboPropMode = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtCountry = New System.Windows.Forms.TextBox()
        Me.TxtDXCC = New System.Windows.Forms.TextBox()
        Me.TxtPrefix = New System.Windows.Forms.TextBox()
        Me.TxtContinent = New System.Windows.Forms.TextBox()
        Me.TxtCQZ = New System.Windows.Forms.TextBox()
        Me.TxtITUZ = New System.Windows.Forms.TextBox()
        Me.BtnNewCall = New System.Windows.Forms.Button()
        Me.ChkInternet = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LblInternet = New System.Windows.Forms.Label()
        Me.TxtStx = New System.Windows.Forms.TextBox()
        Me.TxtSrx = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TxtDXP_ID = New System.Windows.Forms.TextBox()
        Me.DtpValid = New System.Windows.Forms.DateTimePicker()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(39, 288)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 20)
        Me.Label10.TabIndex = 364
        Me.Label10.Text = "RST Rcvd"
        '
        'TxtMyRST
        '
        Me.TxtMyRST.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMyRST.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtMyRST.Location = New System.Drawing.Point(220, 285)
        Me.TxtMyRST.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMyRST.MaxLength = 3
        Me.TxtMyRST.Name = "TxtMyRST"
        Me.TxtMyRST.Size = New System.Drawing.Size(49, 26)
        Me.TxtMyRST.TabIndex = 373
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(402, 195)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 20)
        Me.Label3.TabIndex = 396
        Me.Label3.Text = "MHz"
        '
        'TxtBand
        '
        Me.TxtBand.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtBand.Enabled = False
        Me.TxtBand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtBand.Location = New System.Drawing.Point(541, 378)
        Me.TxtBand.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtBand.MaxLength = 4
        Me.TxtBand.Name = "TxtBand"
        Me.TxtBand.Size = New System.Drawing.Size(108, 22)
        Me.TxtBand.TabIndex = 369
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(460, 381)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 16)
        Me.Label1.TabIndex = 395
        Me.Label1.Text = "Band"
        '
        'LblQSO_id
        '
        Me.LblQSO_id.AutoSize = True
        Me.LblQSO_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQSO_id.Location = New System.Drawing.Point(371, 12)
        Me.LblQSO_id.Name = "LblQSO_id"
        Me.LblQSO_id.Size = New System.Drawing.Size(71, 20)
        Me.LblQSO_id.TabIndex = 208
        Me.LblQSO_id.Text = "QSO ID"
        '
        'LblDatabase
        '
        Me.LblDatabase.AutoSize = True
        Me.LblDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDatabase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDatabase.Location = New System.Drawing.Point(276, 12)
        Me.LblDatabase.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblDatabase.Name = "LblDatabase"
        Me.LblDatabase.Size = New System.Drawing.Size(63, 20)
        Me.LblDatabase.TabIndex = 60
        Me.LblDatabase.Text = "Label8"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(4, 12)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 20)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Your QSO"
        '
        'OFD
        '
        Me.OFD.FileName = "OpenFileDialog1"
        '
        'TxtGridSquare
        '
        Me.TxtGridSquare.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGridSquare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtGridSquare.Location = New System.Drawing.Point(220, 316)
        Me.TxtGridSquare.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtGridSquare.MaxLength = 6
        Me.TxtGridSquare.Name = "TxtGridSquare"
        Me.TxtGridSquare.Size = New System.Drawing.Size(174, 26)
        Me.TxtGridSquare.TabIndex = 374
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(39, 319)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 20)
        Me.Label13.TabIndex = 394
        Me.Label13.Text = "Grid Square"
        '
        'TimerUTC
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'BtnTanggal
        '
        Me.BtnTanggal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTanggal.Location = New System.Drawing.Point(420, 97)
        Me.BtnTanggal.Name = "BtnTanggal"
        Me.BtnTanggal.Size = New System.Drawing.Size(75, 23)
        Me.BtnTanggal.TabIndex = 388
        Me.BtnTanggal.Text = "<-- UTC"
        Me.BtnTanggal.UseVisualStyleBackColor = True
        '
        'LblUTC
        '
        Me.LblUTC.AutoSize = True
        Me.LblUTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUTC.Location = New System.Drawing.Point(501, 99)
        Me.LblUTC.Name = "LblUTC"
        Me.LblUTC.Size = New System.Drawing.Size(44, 20)
        Me.LblUTC.TabIndex = 387
        Me.LblUTC.Text = "UTC"
        '
        'RtbKegiatan
        '
        Me.RtbKegiatan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbKegiatan.Location = New System.Drawing.Point(220, 442)
        Me.RtbKegiatan.MaxLength = 100
        Me.RtbKegiatan.Name = "RtbKegiatan"
        Me.RtbKegiatan.Size = New System.Drawing.Size(348, 64)
        Me.RtbKegiatan.TabIndex = 380
        Me.RtbKegiatan.Text = ""
        '
        'CboMode
        '
        Me.CboMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboMode.Items.AddRange(New Object() {"SSB", "USB", "LSB", "CW", "RTTY", "FT8", "FT4", "DIGITALVOICE", "FM", "APRS", "PKT"})
        Me.CboMode.Location = New System.Drawing.Point(220, 221)
        Me.CboMode.MaxLength = 4
        Me.CboMode.Name = "CboMode"
        Me.CboMode.Size = New System.Drawing.Size(174, 28)
        Me.CboMode.TabIndex = 371
        '
        'TxtCallsign
        '
        Me.TxtCallsign.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtCallsign.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCallsign.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtCallsign.Location = New System.Drawing.Point(220, 128)
        Me.TxtCallsign.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCallsign.MaxLength = 13
        Me.TxtCallsign.Name = "TxtCallsign"
        Me.TxtCallsign.Size = New System.Drawing.Size(174, 26)
        Me.TxtCallsign.TabIndex = 366
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(39, 226)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 20)
        Me.Label16.TabIndex = 385
        Me.Label16.Text = "Mode"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(39, 195)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(93, 20)
        Me.Label15.TabIndex = 384
        Me.Label15.Text = "Frequency"
        '
        'DTP_Tanggal
        '
        Me.DTP_Tanggal.CustomFormat = "dd/MM/yyyy HH:mm:ss"
        Me.DTP_Tanggal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Tanggal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_Tanggal.Location = New System.Drawing.Point(220, 97)
        Me.DTP_Tanggal.Name = "DTP_Tanggal"
        Me.DTP_Tanggal.Size = New System.Drawing.Size(194, 26)
        Me.DTP_Tanggal.TabIndex = 365
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(39, 133)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 20)
        Me.Label11.TabIndex = 383
        Me.Label11.Text = "Call Sign"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(39, 443)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 20)
        Me.Label9.TabIndex = 382
        Me.Label9.Text = "Kegiatan"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(39, 164)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 20)
        Me.Label6.TabIndex = 380
        Me.Label6.Text = "Operator"
        '
        'TxtOperator
        '
        Me.TxtOperator.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOperator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtOperator.Location = New System.Drawing.Point(220, 159)
        Me.TxtOperator.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtOperator.MaxLength = 30
        Me.TxtOperator.Name = "TxtOperator"
        Me.TxtOperator.Size = New System.Drawing.Size(292, 26)
        Me.TxtOperator.TabIndex = 368
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(39, 257)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 20)
        Me.Label7.TabIndex = 381
        Me.Label7.Text = "RST Sent"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(39, 102)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 20)
        Me.Label5.TabIndex = 379
        Me.Label5.Text = "Date"
        '
        'TxtRST
        '
        Me.TxtRST.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRST.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtRST.Location = New System.Drawing.Point(220, 254)
        Me.TxtRST.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtRST.MaxLength = 3
        Me.TxtRST.Name = "TxtRST"
        Me.TxtRST.Size = New System.Drawing.Size(49, 26)
        Me.TxtRST.TabIndex = 372
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClose.Location = New System.Drawing.Point(333, 597)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 28)
        Me.btnClose.TabIndex = 383
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSave.Location = New System.Drawing.Point(225, 597)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(94, 30)
        Me.btnSave.TabIndex = 382
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'LblPesan
        '
        Me.LblPesan.AutoSize = True
        Me.LblPesan.BackColor = System.Drawing.SystemColors.Control
        Me.LblPesan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPesan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPesan.Location = New System.Drawing.Point(35, 644)
        Me.LblPesan.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblPesan.Name = "LblPesan"
        Me.LblPesan.Size = New System.Drawing.Size(183, 20)
        Me.LblPesan.TabIndex = 377
        Me.LblPesan.Text = "Message from system"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel1.Controls.Add(Me.LblMyCallsign)
        Me.Panel1.Controls.Add(Me.LblQSO_id)
        Me.Panel1.Controls.Add(Me.LblDatabase)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(13, 26)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(798, 38)
        Me.Panel1.TabIndex = 375
        '
        'LblMyCallsign
        '
        Me.LblMyCallsign.AutoSize = True
        Me.LblMyCallsign.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMyCallsign.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblMyCallsign.Location = New System.Drawing.Point(625, 12)
        Me.LblMyCallsign.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblMyCallsign.Name = "LblMyCallsign"
        Me.LblMyCallsign.Size = New System.Drawing.Size(94, 20)
        Me.LblMyCallsign.TabIndex = 238
        Me.LblMyCallsign.Text = "MyCallsign"
        '
        'TxtMyGrid
        '
        Me.TxtMyGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMyGrid.ForeColor = System.Drawing.Color.Black
        Me.TxtMyGrid.Location = New System.Drawing.Point(220, 347)
        Me.TxtMyGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMyGrid.MaxLength = 6
        Me.TxtMyGrid.Name = "TxtMyGrid"
        Me.TxtMyGrid.Size = New System.Drawing.Size(174, 26)
        Me.TxtMyGrid.TabIndex = 376
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(39, 350)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 20)
        Me.Label2.TabIndex = 399
        Me.Label2.Text = "My Grid Square"
        '
        'ChkKegiatan
        '
        Me.ChkKegiatan.AutoSize = True
        Me.ChkKegiatan.Location = New System.Drawing.Point(39, 466)
        Me.ChkKegiatan.Name = "ChkKegiatan"
        Me.ChkKegiatan.Size = New System.Drawing.Size(76, 17)
        Me.ChkKegiatan.TabIndex = 381
        Me.ChkKegiatan.Text = "Sesuaikan"
        Me.ChkKegiatan.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(828, 687)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 401
        Me.PictureBox1.TabStop = False
        '
        'ChkAutoDate
        '
        Me.ChkAutoDate.AutoSize = True
        Me.ChkAutoDate.Location = New System.Drawing.Point(163, 101)
        Me.ChkAutoDate.Name = "ChkAutoDate"
        Me.ChkAutoDate.Size = New System.Drawing.Size(51, 17)
        Me.ChkAutoDate.TabIndex = 402
        Me.ChkAutoDate.Text = "Auto "
        Me.ChkAutoDate.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(459, 350)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 16)
        Me.Label8.TabIndex = 405
        Me.Label8.Text = "Distance"
        '
        'TxtDistance
        '
        Me.TxtDistance.Enabled = False
        Me.TxtDistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDistance.ForeColor = System.Drawing.Color.Black
        Me.TxtDistance.Location = New System.Drawing.Point(541, 347)
        Me.TxtDistance.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtDistance.MaxLength = 6
        Me.TxtDistance.Name = "TxtDistance"
        Me.TxtDistance.Size = New System.Drawing.Size(108, 22)
        Me.TxtDistance.TabIndex = 404
        '
        'TxtSatName
        '
        Me.TxtSatName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSatName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtSatName.Location = New System.Drawing.Point(220, 411)
        Me.TxtSatName.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtSatName.MaxLength = 10
        Me.TxtSatName.Name = "TxtSatName"
        Me.TxtSatName.Size = New System.Drawing.Size(174, 26)
        Me.TxtSatName.TabIndex = 379
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(39, 412)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 20)
        Me.Label4.TabIndex = 407
        Me.Label4.Text = "Sat Name"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(39, 381)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(155, 20)
        Me.Label14.TabIndex = 409
        Me.Label14.Text = "Propagation Mode"
        '
        'TxtFreq
        '
        Me.TxtFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFreq.ForeColor = System.Drawing.Color.Black
        Me.TxtFreq.Location = New System.Drawing.Point(220, 190)
        Me.TxtFreq.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtFreq.MaxLength = 10
        Me.TxtFreq.Name = "TxtFreq"
        Me.TxtFreq.Size = New System.Drawing.Size(174, 26)
        Me.TxtFreq.TabIndex = 370
        '
        'CboPropMode
        '
        Me.CboPropMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboPropMode.FormattingEnabled = True
        Me.CboPropMode.Items.AddRange(New Object() {"EME", "SAT"})
        Me.CboPropMode.Location = New System.Drawing.Point(220, 378)
        Me.CboPropMode.MaxLength = 4
        Me.CboPropMode.Name = "CboPropMode"
        Me.CboPropMode.Size = New System.Drawing.Size(174, 28)
        Me.CboPropMode.TabIndex = 377
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(461, 195)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 16)
        Me.Label17.TabIndex = 413
        Me.Label17.Text = "DXCC"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(461, 217)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 16)
        Me.Label18.TabIndex = 414
        Me.Label18.Text = "Prefix"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(461, 239)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 16)
        Me.Label19.TabIndex = 415
        Me.Label19.Text = "Continent"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(461, 283)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 16)
        Me.Label20.TabIndex = 416
        Me.Label20.Text = "ITU"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(461, 261)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 16)
        Me.Label21.TabIndex = 416
        Me.Label21.Text = "CQ"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(460, 136)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 16)
        Me.Label22.TabIndex = 417
        Me.Label22.Text = "Country"
        '
        'TxtCountry
        '
        Me.TxtCountry.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtCountry.Enabled = False
        Me.TxtCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCountry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtCountry.Location = New System.Drawing.Point(541, 133)
        Me.TxtCountry.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCountry.MaxLength = 4
        Me.TxtCountry.Name = "TxtCountry"
        Me.TxtCountry.Size = New System.Drawing.Size(191, 21)
        Me.TxtCountry.TabIndex = 418
        '
        'TxtDXCC
        '
        Me.TxtDXCC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtDXCC.Enabled = False
        Me.TxtDXCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDXCC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtDXCC.Location = New System.Drawing.Point(542, 192)
        Me.TxtDXCC.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtDXCC.MaxLength = 4
        Me.TxtDXCC.Name = "TxtDXCC"
        Me.TxtDXCC.Size = New System.Drawing.Size(108, 21)
        Me.TxtDXCC.TabIndex = 419
        '
        'TxtPrefix
        '
        Me.TxtPrefix.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtPrefix.Enabled = False
        Me.TxtPrefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrefix.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtPrefix.Location = New System.Drawing.Point(542, 214)
        Me.TxtPrefix.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtPrefix.MaxLength = 4
        Me.TxtPrefix.Name = "TxtPrefix"
        Me.TxtPrefix.Size = New System.Drawing.Size(108, 21)
        Me.TxtPrefix.TabIndex = 420
        '
        'TxtContinent
        '
        Me.TxtContinent.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtContinent.Enabled = False
        Me.TxtContinent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtContinent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtContinent.Location = New System.Drawing.Point(542, 236)
        Me.TxtContinent.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtContinent.MaxLength = 4
        Me.TxtContinent.Name = "TxtContinent"
        Me.TxtContinent.Size = New System.Drawing.Size(108, 21)
        Me.TxtContinent.TabIndex = 421
        '
        'TxtCQZ
        '
        Me.TxtCQZ.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtCQZ.Enabled = False
        Me.TxtCQZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCQZ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtCQZ.Location = New System.Drawing.Point(542, 258)
        Me.TxtCQZ.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCQZ.MaxLength = 4
        Me.TxtCQZ.Name = "TxtCQZ"
        Me.TxtCQZ.Size = New System.Drawing.Size(108, 21)
        Me.TxtCQZ.TabIndex = 422
        '
        'TxtITUZ
        '
        Me.TxtITUZ.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtITUZ.Enabled = False
        Me.TxtITUZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtITUZ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtITUZ.Location = New System.Drawing.Point(542, 280)
        Me.TxtITUZ.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtITUZ.MaxLength = 4
        Me.TxtITUZ.Name = "TxtITUZ"
        Me.TxtITUZ.Size = New System.Drawing.Size(108, 21)
        Me.TxtITUZ.TabIndex = 423
        '
        'BtnNewCall
        '
        Me.BtnNewCall.BackColor = System.Drawing.Color.Red
        Me.BtnNewCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNewCall.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnNewCall.Location = New System.Drawing.Point(541, 161)
        Me.BtnNewCall.Name = "BtnNewCall"
        Me.BtnNewCall.Size = New System.Drawing.Size(75, 23)
        Me.BtnNewCall.TabIndex = 425
        Me.BtnNewCall.Text = "Rekam"
        Me.BtnNewCall.UseVisualStyleBackColor = False
        Me.BtnNewCall.Visible = False
        '
        'ChkInternet
        '
        Me.ChkInternet.AutoSize = True
        Me.ChkInternet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkInternet.ForeColor = System.Drawing.Color.Red
        Me.ChkInternet.Location = New System.Drawing.Point(220, 67)
        Me.ChkInternet.Name = "ChkInternet"
        Me.ChkInternet.Size = New System.Drawing.Size(73, 24)
        Me.ChkInternet.TabIndex = 364
        Me.ChkInternet.Text = "Online"
        Me.ChkInternet.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(178, 577)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(330, 16)
        Me.Label23.TabIndex = 427
        Me.Label23.Text = "Alt+S untuk merekam, Alt+C untuk keluar/membatalkan"
        '
        'LblInternet
        '
        Me.LblInternet.AutoSize = True
        Me.LblInternet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInternet.ForeColor = System.Drawing.Color.Red
        Me.LblInternet.Location = New System.Drawing.Point(221, 523)
        Me.LblInternet.Name = "LblInternet"
        Me.LblInternet.Size = New System.Drawing.Size(73, 20)
        Me.LblInternet.TabIndex = 424
        Me.LblInternet.Text = "Label23"
        '
        'TxtStx
        '
        Me.TxtStx.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtStx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtStx.Location = New System.Drawing.Point(345, 254)
        Me.TxtStx.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtStx.MaxLength = 3
        Me.TxtStx.Name = "TxtStx"
        Me.TxtStx.Size = New System.Drawing.Size(49, 26)
        Me.TxtStx.TabIndex = 372
        Me.TxtStx.Visible = False
        '
        'TxtSrx
        '
        Me.TxtSrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSrx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtSrx.Location = New System.Drawing.Point(345, 285)
        Me.TxtSrx.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtSrx.MaxLength = 3
        Me.TxtSrx.Name = "TxtSrx"
        Me.TxtSrx.Size = New System.Drawing.Size(49, 26)
        Me.TxtSrx.TabIndex = 373
        Me.TxtSrx.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(289, 257)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(43, 20)
        Me.Label24.TabIndex = 430
        Me.Label24.Text = "STX"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(286, 288)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 20)
        Me.Label25.TabIndex = 431
        Me.Label25.Text = "SRX"
        Me.Label25.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(460, 305)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(57, 16)
        Me.Label26.TabIndex = 432
        Me.Label26.Text = "DXP ID"
        '
        'TxtDXP_ID
        '
        Me.TxtDXP_ID.Enabled = False
        Me.TxtDXP_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDXP_ID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtDXP_ID.Location = New System.Drawing.Point(542, 302)
        Me.TxtDXP_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtDXP_ID.MaxLength = 4
        Me.TxtDXP_ID.Name = "TxtDXP_ID"
        Me.TxtDXP_ID.Size = New System.Drawing.Size(108, 21)
        Me.TxtDXP_ID.TabIndex = 433
        '
        'DtpValid
        '
        Me.DtpValid.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpValid.CalendarForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DtpValid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpValid.CustomFormat = "dd/MM/yyyy "
        Me.DtpValid.Enabled = False
        Me.DtpValid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpValid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpValid.Location = New System.Drawing.Point(542, 325)
        Me.DtpValid.Name = "DtpValid"
        Me.DtpValid.Size = New System.Drawing.Size(109, 20)
        Me.DtpValid.TabIndex = 434
        '
        'QSO_Data
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(828, 687)
        Me.Controls.Add(Me.DtpValid)
        Me.Controls.Add(Me.TxtDXP_ID)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TxtSrx)
        Me.Controls.Add(Me.TxtStx)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.ChkInternet)
        Me.Controls.Add(Me.BtnNewCall)
        Me.Controls.Add(Me.LblInternet)
        Me.Controls.Add(Me.TxtITUZ)
        Me.Controls.Add(Me.TxtCQZ)
        Me.Controls.Add(Me.TxtContinent)
        Me.Controls.Add(Me.TxtPrefix)
        Me.Controls.Add(Me.TxtDXCC)
        Me.Controls.Add(Me.TxtCountry)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.CboPropMode)
        Me.Controls.Add(Me.TxtFreq)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtSatName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtDistance)
        Me.Controls.Add(Me.ChkAutoDate)
        Me.Controls.Add(Me.ChkKegiatan)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtMyGrid)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtMyRST)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtBand)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtGridSquare)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.BtnTanggal)
        Me.Controls.Add(Me.LblUTC)
        Me.Controls.Add(Me.RtbKegiatan)
        Me.Controls.Add(Me.CboMode)
        Me.Controls.Add(Me.TxtCallsign)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_Tanggal)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtOperator)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtRST)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.LblPesan)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "QSO_Data"
        Me.Text = "Data Entry or Edit"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label10 As Label
    Friend WithEvents TxtMyRST As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtBand As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents LblQSO_id As Label
    Friend WithEvents LblDatabase As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents OFD As OpenFileDialog
    Friend WithEvents TxtGridSquare As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents TimerUTC As Timer
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents BtnTanggal As Button
    Friend WithEvents LblUTC As Label
    Friend WithEvents RtbKegiatan As RichTextBox
    Friend WithEvents CboMode As ComboBox
    Friend WithEvents TxtCallsign As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_Tanggal As DateTimePicker
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents TxtOperator As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtRST As TextBox
    Friend WithEvents btnClose As Button
    Friend WithEvents btnSave As Button
    Friend WithEvents LblPesan As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TxtMyGrid As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ChkKegiatan As CheckBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LblMyCallsign As Label
    Friend WithEvents ChkAutoDate As CheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtDistance As TextBox
    Friend WithEvents TxtSatName As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TxtFreq As TextBox
    Friend WithEvents CboPropMode As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents TxtCountry As TextBox
    Friend WithEvents TxtDXCC As TextBox
    Friend WithEvents TxtPrefix As TextBox
    Friend WithEvents TxtContinent As TextBox
    Friend WithEvents TxtCQZ As TextBox
    Friend WithEvents TxtITUZ As TextBox
    Friend WithEvents BtnNewCall As Button
    Friend WithEvents ChkInternet As CheckBox
    Friend WithEvents Label23 As Label
    Friend WithEvents LblInternet As Label
    Friend WithEvents TxtStx As TextBox
    Friend WithEvents TxtSrx As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents TxtDXP_ID As TextBox
    Friend WithEvents DtpValid As DateTimePicker
End Class
