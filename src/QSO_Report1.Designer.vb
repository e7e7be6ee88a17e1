<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QSO_Report1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QSO_Report1))
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CboBand = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CboMode = New System.Windows.Forms.ComboBox()
        Me.DTP_akhir = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DTP_Awal = New System.Windows.Forms.DateTimePicker()
        Me.TxtCallsign = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtKegiatan = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ChkSign = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnChart1 = New System.Windows.Forms.Button()
        Me.BtnProses = New System.Windows.Forms.Button()
        Me.TxtJmlData = New System.Windows.Forms.TextBox()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.LstPrinters = New System.Windows.Forms.ListBox()
        Me.ProgBarRpt = New System.Windows.Forms.ProgressBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(844, 497)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.CboBand)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.CboMode)
        Me.TabPage1.Controls.Add(Me.DTP_akhir)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.DTP_Awal)
        Me.TabPage1.Controls.Add(Me.TxtCallsign)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.TxtKegiatan)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.ChkSign)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.BtnChart1)
        Me.TabPage1.Controls.Add(Me.BtnProses)
        Me.TabPage1.Controls.Add(Me.TxtJmlData)
        Me.TabPage1.Controls.Add(Me.BtnPrint)
        Me.TabPage1.Controls.Add(Me.LstPrinters)
        Me.TabPage1.Controls.Add(Me.ProgBarRpt)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(836, 464)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Query"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(463, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 20)
        Me.Label9.TabIndex = 435
        Me.Label9.Text = "UTC"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(22, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 16)
        Me.Label8.TabIndex = 434
        Me.Label8.Text = "Band"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CboBand
        '
        Me.CboBand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboBand.FormattingEnabled = True
        Me.CboBand.Items.AddRange(New Object() {"160m", "80m", "60m", "40m", "30m", "20m", "17m", "15m", "12m", "10m", "6m"})
        Me.CboBand.Location = New System.Drawing.Point(96, 117)
        Me.CboBand.MaxLength = 6
        Me.CboBand.Name = "CboBand"
        Me.CboBand.Size = New System.Drawing.Size(155, 24)
        Me.CboBand.TabIndex = 430
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 16)
        Me.Label1.TabIndex = 433
        Me.Label1.Text = "Mode"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CboMode
        '
        Me.CboMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboMode.FormattingEnabled = True
        Me.CboMode.Items.AddRange(New Object() {"SSB", "USB", "LSB", "CW", "RTTY", "FT8", "FT4", "DIGITALVOICE", "FM"})
        Me.CboMode.Location = New System.Drawing.Point(96, 90)
        Me.CboMode.MaxLength = 4
        Me.CboMode.Name = "CboMode"
        Me.CboMode.Size = New System.Drawing.Size(155, 24)
        Me.CboMode.TabIndex = 428
        '
        'DTP_akhir
        '
        Me.DTP_akhir.CustomFormat = "dd/MM/yyyy HH:mm"
        Me.DTP_akhir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_akhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_akhir.Location = New System.Drawing.Point(302, 64)
        Me.DTP_akhir.Name = "DTP_akhir"
        Me.DTP_akhir.Size = New System.Drawing.Size(155, 22)
        Me.DTP_akhir.TabIndex = 426
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(257, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 16)
        Me.Label2.TabIndex = 432
        Me.Label2.Text = "Until"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(22, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 16)
        Me.Label7.TabIndex = 431
        Me.Label7.Text = "Date"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTP_Awal
        '
        Me.DTP_Awal.CustomFormat = "dd/MM/yyyy HH:mm"
        Me.DTP_Awal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Awal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_Awal.Location = New System.Drawing.Point(96, 65)
        Me.DTP_Awal.Name = "DTP_Awal"
        Me.DTP_Awal.Size = New System.Drawing.Size(155, 22)
        Me.DTP_Awal.TabIndex = 425
        Me.DTP_Awal.Value = New Date(2021, 1, 19, 0, 0, 0, 0)
        '
        'TxtCallsign
        '
        Me.TxtCallsign.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtCallsign.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCallsign.Location = New System.Drawing.Point(96, 15)
        Me.TxtCallsign.MaxLength = 13
        Me.TxtCallsign.Name = "TxtCallsign"
        Me.TxtCallsign.Size = New System.Drawing.Size(155, 22)
        Me.TxtCallsign.TabIndex = 423
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(20, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 16)
        Me.Label14.TabIndex = 429
        Me.Label14.Text = "Kegiatan"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtKegiatan
        '
        Me.TxtKegiatan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtKegiatan.Location = New System.Drawing.Point(96, 40)
        Me.TxtKegiatan.MaxLength = 30
        Me.TxtKegiatan.Name = "TxtKegiatan"
        Me.TxtKegiatan.Size = New System.Drawing.Size(361, 22)
        Me.TxtKegiatan.TabIndex = 424
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(20, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 16)
        Me.Label10.TabIndex = 427
        Me.Label10.Text = "Call Sign"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkSign
        '
        Me.ChkSign.AutoSize = True
        Me.ChkSign.Checked = True
        Me.ChkSign.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSign.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSign.Location = New System.Drawing.Point(659, 24)
        Me.ChkSign.Name = "ChkSign"
        Me.ChkSign.Size = New System.Drawing.Size(77, 20)
        Me.ChkSign.TabIndex = 422
        Me.ChkSign.Text = "QR Sign"
        Me.ChkSign.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 222)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 16)
        Me.Label5.TabIndex = 174
        Me.Label5.Text = "Process Code"
        '
        'BtnChart1
        '
        Me.BtnChart1.Location = New System.Drawing.Point(742, 56)
        Me.BtnChart1.Name = "BtnChart1"
        Me.BtnChart1.Size = New System.Drawing.Size(75, 28)
        Me.BtnChart1.TabIndex = 173
        Me.BtnChart1.Text = "Chart 1"
        Me.BtnChart1.UseVisualStyleBackColor = True
        Me.BtnChart1.Visible = False
        '
        'BtnProses
        '
        Me.BtnProses.Location = New System.Drawing.Point(742, 18)
        Me.BtnProses.Name = "BtnProses"
        Me.BtnProses.Size = New System.Drawing.Size(75, 28)
        Me.BtnProses.TabIndex = 178
        Me.BtnProses.Text = "Proses"
        Me.BtnProses.UseVisualStyleBackColor = True
        '
        'TxtJmlData
        '
        Me.TxtJmlData.Enabled = False
        Me.TxtJmlData.Location = New System.Drawing.Point(151, 153)
        Me.TxtJmlData.Name = "TxtJmlData"
        Me.TxtJmlData.Size = New System.Drawing.Size(100, 26)
        Me.TxtJmlData.TabIndex = 171
        '
        'BtnPrint
        '
        Me.BtnPrint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.Location = New System.Drawing.Point(35, 258)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(83, 32)
        Me.BtnPrint.TabIndex = 166
        Me.BtnPrint.Text = "Print"
        Me.BtnPrint.UseVisualStyleBackColor = True
        Me.BtnPrint.Visible = False
        '
        'LstPrinters
        '
        Me.LstPrinters.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstPrinters.FormattingEnabled = True
        Me.LstPrinters.ItemHeight = 17
        Me.LstPrinters.Location = New System.Drawing.Point(39, 291)
        Me.LstPrinters.Name = "LstPrinters"
        Me.LstPrinters.Size = New System.Drawing.Size(329, 123)
        Me.LstPrinters.TabIndex = 167
        Me.LstPrinters.Visible = False
        '
        'ProgBarRpt
        '
        Me.ProgBarRpt.Location = New System.Drawing.Point(24, 196)
        Me.ProgBarRpt.Name = "ProgBarRpt"
        Me.ProgBarRpt.Size = New System.Drawing.Size(428, 23)
        Me.ProgBarRpt.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(31, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Jumlah Data"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DGV1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(836, 464)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Data Grid"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DGV1
        '
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.Location = New System.Drawing.Point(31, 29)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.RowHeadersWidth = 51
        Me.DGV1.Size = New System.Drawing.Size(527, 421)
        Me.DGV1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Chart1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(836, 464)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Graphic/Chart"
        Me.TabPage3.UseVisualStyleBackColor = True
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
        'Chart1
        '
        ChartArea2.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend2)
        Me.Chart1.Location = New System.Drawing.Point(13, 43)
        Me.Chart1.Name = "Chart1"
        Series2.ChartArea = "ChartArea1"
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(792, 400)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "Chart1"
        '
        'QSO_Report1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 514)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "QSO_Report1"
        Me.Text = "QSO_Report1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents ChkSign As CheckBox
    Friend WithEvents Label5 As Label
    Friend WithEvents BtnChart1 As Button
    Friend WithEvents BtnProses As Button
    Friend WithEvents TxtJmlData As TextBox
    Friend WithEvents BtnPrint As Button
    Friend WithEvents LstPrinters As ListBox
    Friend WithEvents ProgBarRpt As ProgressBar
    Friend WithEvents Label4 As Label
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents DGV1 As DataGridView
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents CboBand As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents CboMode As ComboBox
    Friend WithEvents DTP_akhir As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents DTP_Awal As DateTimePicker
    Friend WithEvents TxtCallsign As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents TxtKegiatan As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
